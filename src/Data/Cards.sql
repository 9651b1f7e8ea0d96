-- Card library (strConn1), with sample cards made up for this program.
CREATE TABLE Cards (
  ID INTEGER PRIMARY KEY, Name TEXT, Edition TEXT, Rarity TEXT, Color TEXT, Cost TEXT, Type TEXT,
  PT TEXT, CardText TEXT, Flavor TEXT, CardNumber TEXT, Artist TEXT, Mana TEXT);
INSERT INTO Cards (Name, Edition, Rarity, Color, Cost, Type, PT, CardText, Flavor, CardNumber, Artist, Mana) VALUES
('Lantern Keeper', '7E', 'C', 'W', '1W', 'Creature - Human Cleric', '1/3', 'Tap: Prevent the next 1 damage to target creature this turn.', 'The light never sleeps.', '12', 'R. Ames', '2'),
('Dawn Wall', 'TE', 'U', 'W', '2W', 'Enchantment', '', 'Creatures you control get +0/+1.', '', '8', 'L. Ward', '3'),
('Tidecaller Adept', '6E', 'C', 'U', '1U', 'Creature - Merfolk Wizard', '1/1', 'Tap: Tap target creature.', 'The sea answers her.', '44', 'J. Pike', '2'),
('Mind Sift', 'UL', 'C', 'U', 'U', 'Instant', '', 'Look at the top three cards of your library and put them back in any order.', '', '31', 'J. Pike', '1'),
('Grave Whisper', 'EX', 'C', 'B', '1B', 'Sorcery', '', 'Target player discards a card.', 'Secrets die twice.', '60', 'K. Dunn', '2'),
('Bog Shambler', '5E', 'C', 'B', '3B', 'Creature - Zombie', '3/3', 'Swampwalk', '', '71', 'K. Dunn', '4'),
('Ember Hound', '4E', 'C', 'R', '1R', 'Creature - Hound', '2/1', 'Haste', 'Fast, hungry and on fire.', '140', 'T. Hale', '2'),
('Cinder Burst', 'MI', 'U', 'R', 'R', 'Instant', '', 'Cinder Burst deals 2 damage to target creature or player.', '', '122', 'T. Hale', '1'),
('Thornback Boar', 'VI', 'C', 'G', '2G', 'Creature - Boar', '3/2', 'Trample', 'It roots up whole hedges.', '180', 'M. Oaks', '3'),
('Vess, the Hollow Warden', 'IN', 'R', 'Gld', '2WB', 'Creature - Spirit Legend', '3/4', 'Flying. When this enters play, each opponent loses 1 life.', '', '250', 'S. Vale', '4'),
('Clockwork Sentry', 'AQ', 'U', 'Art', '4', 'Artifact Creature - Construct', '2/4', 'Defender', 'Wound once, it never stops.', '201', 'P. Gray', '4'),
('Iron Lodestone', 'AL', 'R', 'Art', '3', 'Artifact', '', 'Tap: Add one colourless mana.', '', '199', 'P. Gray', '3'),
('Misty Hollow', 'ST', 'U', 'Lnd', '', 'Land', '', 'Tap: Add U or B.', 'Fog hides more than paths.', '320', 'S. Vale', '0');

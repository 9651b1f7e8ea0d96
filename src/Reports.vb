Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Every recorded game, won or lost (Search Scores).
''' </summary>
Public Class WinLoss
    Inherits ReportDocument
End Class

''' <summary>
''' The games that ended in a forfeit (Search Scores).
''' </summary>
Public Class Forefit
    Inherits ReportDocument
End Class

''' <summary>
''' The games played against one opponent (Search Scores).
''' </summary>
Public Class Enemy
    Inherits ReportDocument
End Class

''' <summary>
''' The games played with one of your decks (Search Scores).
''' </summary>
Public Class Deck
    Inherits ReportDocument
End Class

''' <summary>
''' Proxy card layout for white cards.
''' </summary>
Public Class Wproxy
    Inherits ReportDocument
End Class

''' <summary>
''' Proxy card layout for blue cards.
''' </summary>
Public Class Uproxy
    Inherits ReportDocument
End Class

''' <summary>
''' Proxy card layout for red cards.
''' </summary>
Public Class Rproxy
    Inherits ReportDocument
End Class

''' <summary>
''' Proxy card layout for green cards.
''' </summary>
Public Class Gproxy
    Inherits ReportDocument
End Class

''' <summary>
''' Proxy card layout for black cards.
''' </summary>
Public Class Bproxy
    Inherits ReportDocument
End Class

''' <summary>
''' Proxy card layout for gold cards.
''' </summary>
Public Class Gldproxy
    Inherits ReportDocument
End Class

''' <summary>
''' Proxy card layout for artifacts.
''' </summary>
Public Class Aproxy
    Inherits ReportDocument
End Class

''' <summary>
''' Proxy card layout for lands.
''' </summary>
Public Class Lproxy
    Inherits ReportDocument
End Class

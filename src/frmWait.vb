''' <summary>
''' An empty form with no members beyond what Form provides.
''' </summary>
Public Class frmWait
    Inherits System.Windows.Forms.Form

#Region "Private Functions"

#End Region
End Class

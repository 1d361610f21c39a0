' Stand-in for the report designer's SelvaNex.AceView.CObject, which can't be had here: only the
' members that frmEdit calls, each holding what is set.

''' <summary>
''' One object of the designer. Type is its kind, compared against DesignWrapper.eObject.
''' </summary>
Public Class CObject
    Public Property Name As String
    Public Property Data As String
    Public Property Attrib As String
    Public Property Format As String
    Public Property X As Double
    Public Property Y As Double
    Public Property W As Double
    Public Property H As Double
    Public Property Type As Integer
End Class

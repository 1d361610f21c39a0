''' <summary>
''' Form that remembers whether it was closed with OK: Dirty is cleared on load, set True by OK and
''' False by Cancel, and callers read it after the form closes.
''' </summary>
Public Class frmOptions
#Region "Member Variables"
    Private m_bDirty As Boolean
#End Region

#Region "Public Properties"
    Public ReadOnly Property Dirty() As Boolean
        Get
            Return m_bDirty
        End Get
    End Property
#End Region

#Region "Private Events"
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        m_bDirty = True
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        m_bDirty = False
        Me.Close()
    End Sub

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clearing here means closing the window any other way, without OK or Cancel, leaves Dirty
        ' False.
        m_bDirty = False
    End Sub
#End Region
End Class

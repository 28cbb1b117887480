''' <summary>
''' Modal input dialog whose Accept and Cancel buttons set DialogResult to OK or Cancel and close
''' the form, so the caller reads the outcome once the modal call returns.
''' </summary>
Public Class GenInputCls
    Inherits System.Windows.Forms.Form

#Region "Attributes"

    ''' <summary>
    ''' Stays True until the Shown event clears it.
    ''' </summary>
    Dim IsInit As Boolean = True

#End Region

#Region "Constructor"

    Public Sub New()
        Me.InitializeComponent()
    End Sub

#End Region

#Region "Events"

    Private Sub Accept_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Accept.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub GenInputCls_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.IsInit = False
        SupGenSystem.DoEvents()
    End Sub

#End Region

End Class

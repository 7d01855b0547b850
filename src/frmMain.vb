Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PrepareDatabase()

        ' The stored passwords can only be read once the master password has been given.
        If Not String.IsNullOrEmpty(My.Settings.MasterPassword) Then
            frmMasterPassword.ShowDialog()
        End If

        If My.Settings.FormState <> String.Empty Then
            Dim state As New FormState(My.Settings.FormState)
            state.UpdateForm(Me)
        End If
        splitMain.SplitterDistance = My.Settings.ExpandedNavWidth

        UpdateConnectionsList(treeConnections)
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.FormState = New FormState(Me).Serialize()
        My.Settings.ExpandedNavWidth = splitMain.SplitterDistance
    End Sub

End Class

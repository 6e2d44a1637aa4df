''' <summary>
''' Shows a wait message with a busy cursor while loading. HideForm starts a timer that lowers
''' Opacity by 0.1 per tick and, once Opacity is 0, restores the cursor and closes the form; a click
''' only repaints it.
''' </summary>
Public NotInheritable Class frmProgress

    Private Sub frmProgress_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.lblInfo.Text = My.Resources.strWait
        Me.Cursor = Cursors.WaitCursor
    End Sub

    Public Sub HideForm()
        Me.Timer.Start()
    End Sub

    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        If Me.Opacity = 0 Then
            Me.Cursor = Cursors.Default
            Me.Close()
        Else
            Me.Opacity = Me.Opacity - 0.1
            Me.Refresh()
        End If
    End Sub

    Private Sub frmProgress_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Me.Refresh()
    End Sub
End Class

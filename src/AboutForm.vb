''' <summary>
''' An about dialog that paints a vertical white-to-gray gradient behind its controls and closes on
''' Escape or from its OK handler, while its link handler opens CharCodeConverter.LinkTarget.
''' </summary>
Public Class AboutForm

    Protected Overrides Sub OnPaintBackground(ByVal pevent As System.Windows.Forms.PaintEventArgs)
        ' The gradient spans the whole form height, title bar included, so the client area's
        ' bottom edge ends just short of full gray.
        Using brush As New System.Drawing.Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(0, Me.Height), Color.White, Color.Gray)
            pevent.Graphics.FillRectangle(brush, Me.ClientRectangle)
        End Using
    End Sub

    <System.Security.Permissions.UIPermission(System.Security.Permissions.SecurityAction.LinkDemand, Window:=System.Security.Permissions.UIPermissionWindow.AllWindows)>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Returning True marks Escape as consumed so no control handles it; all other keys fall
        ' through to the base logic.
        If keyData = System.Windows.Forms.Keys.Escape Then
            Me.Close()
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Process.Start passes the string to the shell, which opens it with its associated
        ' program.
        Process.Start(CharCodeConverter.LinkTarget)
    End Sub

End Class

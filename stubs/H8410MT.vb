' Stand-in for another program's product image viewer H8410MT: a plain form that shows the maker and
' item number it was given. The images themselves belong to that program.
Namespace H8410MT

    Public Class frmH8410MT
        Inherits Form

        Public mintMAKER As Integer
        Public mstrHINBAN As String
        Private ReadOnly lblItem As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}

        Public Sub New()
            Text = "H8410MT"
            ClientSize = New Size(400, 300)
            StartPosition = FormStartPosition.CenterParent
            KeyPreview = True
            Controls.Add(lblItem)
        End Sub

        Protected Overrides Sub OnShown(e As EventArgs)
            MyBase.OnShown(e)
            lblItem.Text = "メーカー : " & mintMAKER & vbCrLf & "品番 : " & mstrHINBAN
        End Sub

        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Escape OrElse e.KeyCode = Keys.F1 Then Close()
        End Sub
    End Class

End Namespace

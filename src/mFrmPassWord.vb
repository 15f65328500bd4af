Namespace Global.cls共通

    ''' <summary>
    ''' Asks for an operator's password: one masked box and OK. The typed number is left in
    ''' mintPassWord.
    ''' </summary>
    Public Class mFrmPassWord
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Integer.TryParse sets this to 0 when the typed text is empty or is not a whole number,
        ''' so 0 also means there was no usable entry; typing 1234 leaves 1234.
        ''' </summary>
        Public mintPassWord As Integer

        Private txtPassWord As New TextBox With {.PasswordChar = "*"c, .Location = New Point(12, 12), .Width = 150}
        ''' <summary>
        ''' With DialogResult set to OK, a click closes the modal dialog after btnOK_Click has run,
        ''' so mintPassWord is filled before ShowDialog returns.
        ''' </summary>
        Private WithEvents btnOK As New Button With {.Text = "OK", .Location = New Point(172, 10), .DialogResult = DialogResult.OK}

        Public Sub New()
            Text = "パスワード"
            FormBorderStyle = FormBorderStyle.FixedDialog
            ControlBox = False
            StartPosition = FormStartPosition.CenterParent
            ClientSize = New Size(260, 44)
            Controls.Add(txtPassWord)
            Controls.Add(btnOK)
            AcceptButton = btnOK
        End Sub

        Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
            Integer.TryParse(txtPassWord.Text, mintPassWord)
        End Sub
    End Class
End Namespace

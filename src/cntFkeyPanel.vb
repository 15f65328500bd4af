Namespace Global.cntFkeyPanel

    ''' <summary>
    ''' Function-key bar of both forms: a message line over the buttons F1 to F12. A form sets
    ''' each key in the arrays (index = key number) and draws them with cntsubFP_Disp(1).
    ''' </summary>
    Public Class cntFkeyPanel
        Inherits System.Windows.Forms.UserControl

        ''' <summary>Key e was pressed, on the keyboard or with its button, while enabled.</summary>
        Public Event cntFkey_Down(ByVal e As Integer)
        ''' <summary>The button of key intI was pressed (e True) or released (e False).</summary>
        Public Event cntFkey_Mouse(ByVal e As Boolean, ByVal intI As Integer)

        Public mcntFPintF_FUNC(24) As Boolean           ' キー有効
        Public mcntFPstrL_NAME(24) As String            ' キー名 (F1)
        Public mcntFPstrB_NAME(24) As String            ' ボタン名 (終了)
        Public mcntFPcolBColor(24) As Color             ' 背景色
        Public mcntFPcolFColor(24) As Color             ' 文字色
        Public mcntFPstrMsg As String                   ' メッセージ

        Private mlblMsg As New Label
        Private mbtnKey(12) As Button

        Public Sub New()
            mlblMsg.SetBounds(4, 2, 1004, 22)
            mlblMsg.TextAlign = ContentAlignment.MiddleLeft
            Controls.Add(mlblMsg)
            ' F1 to F12 in three groups of four
            For intI As Integer = 1 To 12
                mbtnKey(intI) = New Button With {.Tag = intI, .TabStop = False, .Enabled = False}
                mbtnKey(intI).SetBounds(4 + (intI - 1) * 82 + ((intI - 1) \ 4) * 10, 28, 78, 68)
                AddHandler mbtnKey(intI).MouseDown, AddressOf subKey_MouseDown
                AddHandler mbtnKey(intI).MouseUp, AddressOf subKey_MouseUp
                AddHandler mbtnKey(intI).Click, AddressOf subKey_Click
                Controls.Add(mbtnKey(intI))
            Next
            mcntFP_Init()
        End Sub

        ''' <summary>Resets every key to disabled with no caption, and the message to empty.</summary>
        Public Sub mcntFP_Init()
            For intI As Integer = 0 To 24
                mcntFPintF_FUNC(intI) = False
                mcntFPstrL_NAME(intI) = ""
                mcntFPstrB_NAME(intI) = ""
                mcntFPcolBColor(intI) = SystemColors.Control
                mcntFPcolFColor(intI) = SystemColors.ControlText
            Next
            mcntFPstrMsg = ""
        End Sub

        ''' <summary>1 draws the buttons F1 to F12 from the arrays; 5 shows mcntFPstrMsg.</summary>
        Public Sub cntsubFP_Disp(ByVal intMode As Integer)
            Select Case intMode
                Case 1
                    For intI As Integer = 1 To 12
                        With mbtnKey(intI)
                            .Text = mcntFPstrL_NAME(intI) & vbCrLf & mcntFPstrB_NAME(intI)
                            .BackColor = mcntFPcolBColor(intI)
                            .ForeColor = mcntFPcolFColor(intI)
                            .Enabled = mcntFPintF_FUNC(intI)
                        End With
                    Next
                Case 5
                    mlblMsg.Text = mcntFPstrMsg
            End Select
        End Sub

        ''' <summary>Raises cntFkey_Down for key intKey when that key is enabled.</summary>
        Public Sub cntFkey_Down_Chk(ByVal intKey As Integer)
            If mcntFPintF_FUNC(intKey) Then
                RaiseEvent cntFkey_Down(intKey)
            End If
        End Sub

        Private Sub subKey_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
            RaiseEvent cntFkey_Mouse(True, CInt(CType(sender, Button).Tag))
        End Sub

        Private Sub subKey_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
            RaiseEvent cntFkey_Mouse(False, CInt(CType(sender, Button).Tag))
        End Sub

        Private Sub subKey_Click(ByVal sender As Object, ByVal e As EventArgs)
            cntFkey_Down_Chk(CInt(CType(sender, Button).Tag))
        End Sub
    End Class
End Namespace

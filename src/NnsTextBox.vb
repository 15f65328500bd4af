Namespace Global.NnsTextBox

    ''' <summary>
    ''' Input box of both forms. It caps its text in bytes, lets the numeric character modes take
    ''' digits only, moves on with Enter, and checks a NUMBER_ONLY box against its range when the
    ''' box is left.
    ''' </summary>
    Public Class NnsTextBox
        Inherits System.Windows.Forms.TextBox

        Public Enum CHAR_MODE
            All_Char
            NUM
            NUM_ONLY
            IS_NUMBER
            CHK_NUM
            ZEN_and_HAN
        End Enum

        Public Enum USE_MODE
            All
            None
            NUMBER_ONLY
            IS_HANKANA
            ONLY_CHAR
            USER
        End Enum

        ''' <summary>
        ''' True while the last NUMBER_ONLY box left holds a text that is not a number in its range.
        ''' </summary>
        Public Shared NnsErrValueSh As Boolean

        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsMode As USE_MODE
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsFormat As String
        Public Property NnsMaxByte As Integer
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMsg As String
        Public Property NnsNextFocus As Boolean
        Public Property NnsOnlyChar As String
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean

        ' バイト数: ASCII and half-width kana take one byte, every other character two.
        Private Shared Function fncByteLen(ByVal strText As String) As Integer
            Dim intLen As Integer = 0
            For Each chr As Char In strText
                intLen += If(AscW(chr) < &H80 OrElse (AscW(chr) >= &HFF61 AndAlso AscW(chr) <= &HFF9F), 1, 2)
            Next
            Return intLen
        End Function

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If Not Char.IsControl(e.KeyChar) Then
                ' 数字モードは数字のみ
                If NnsCharMode <> CHAR_MODE.All_Char AndAlso NnsCharMode <> CHAR_MODE.ZEN_and_HAN AndAlso (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) Then
                    e.Handled = True
                End If
                ' The typed character replaces the selection; refused when the text would pass NnsMaxByte.
                If NnsMaxByte > 0 AndAlso fncByteLen(Text.Remove(SelectionStart, SelectionLength) & e.KeyChar) > NnsMaxByte Then
                    e.Handled = True
                End If
            End If
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.Enter AndAlso NnsNextFocus Then
                FindForm().SelectNextControl(Me, True, True, True, True)
                e.SuppressKeyPress = True
            End If
        End Sub

        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e)
            If NnsSelAll Then
                SelectAll()
            End If
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            If NnsMode = USE_MODE.NUMBER_ONLY Then
                Dim decValue As Decimal
                NnsErrValue = Text <> "" AndAlso Not (Decimal.TryParse(Text, decValue) AndAlso decValue >= NnsMinValue AndAlso decValue <= NnsMaxValue)
                NnsErrValueSh = NnsErrValue
            End If
            MyBase.OnLeave(e)
        End Sub
    End Class
End Namespace

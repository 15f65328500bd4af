Namespace Global.cntHaedPanel

    ''' <summary>
    ''' Header of both forms. A form fills mcntHP_NAME and shows it with mcntHP_Disp.
    ''' </summary>
    Public Class cntHeadPanel
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' 0 title, 1 program id, 2 version, 3/4 store caption and number, 5/6 terminal caption and
        ''' number, 7/8 operator caption and code, 9 operator name.
        ''' </summary>
        Public mcntHP_NAME(9) As String

        Private mlblName(9) As Label

        ' 表示位置 (mcntHP_NAME と同じ並び); the forms show their mode at the lower left.
        Private Shared ReadOnly mrecPOS() As Rectangle = {
            New Rectangle(10, 8, 600, 40), New Rectangle(800, 8, 90, 20), New Rectangle(890, 8, 110, 20),
            New Rectangle(280, 62, 80, 24), New Rectangle(360, 62, 60, 24),
            New Rectangle(440, 62, 80, 24), New Rectangle(520, 62, 60, 24),
            New Rectangle(600, 62, 70, 24), New Rectangle(670, 62, 70, 24), New Rectangle(740, 62, 260, 24)}

        Public Sub New()
            BorderStyle = BorderStyle.Fixed3D
            For intI As Integer = 0 To 9
                mlblName(intI) = New Label With {.Bounds = mrecPOS(intI), .TextAlign = ContentAlignment.MiddleLeft}
                Controls.Add(mlblName(intI))
            Next
            mlblName(0).Font = New Font(Font.FontFamily, 18, FontStyle.Bold)
            mcntHP_Init()
        End Sub

        ''' <summary>Clears every slot.</summary>
        Public Sub mcntHP_Init()
            For intI As Integer = 0 To 9
                mcntHP_NAME(intI) = ""
            Next
        End Sub

        ''' <summary>Shows the slots.</summary>
        Public Sub mcntHP_Disp()
            For intI As Integer = 0 To 9
                mlblName(intI).Text = mcntHP_NAME(intI)
            Next
        End Sub
    End Class
End Namespace

' Paints a day's text centred in the control, sized from the control's width and coloured by
' weekday and enabled state. Each Paint event calls proc_TextPaint, which creates and disposes its
' font, brush and format on every repaint.
Imports System.ComponentModel

Public Class MySizableDate

    <Browsable(True)> _
    Property Text As String

    '曜日 (OSのと異なり、0(日曜日) 〜 6(土曜日) )
    <DefaultValue(-1)> _
    Property DayOfWeek As Integer = -1

    ''' <summary>
    ''' When this is False, the text is drawn gray whatever the weekday.
    ''' </summary>
    Property Enabled As Boolean = True

    Private Sub MySizableDate_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        Call Me.proc_TextPaint(e)

    End Sub

    Private Sub proc_ImagePaint(ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
    
    Private Sub proc_TextPaint(e As System.Windows.Forms.PaintEventArgs)

        Dim L_large_val As Double = 100.0
        Dim L_small_val As Double = 16.0


        Dim l_Brush As Brush
        Dim l_color As Color
        Dim l_font As Font
        Dim l_font_size As Double
        Dim l_strCenter As StringFormat

        ' Font size is the width divided by 2.5, with the width clamped to 16..100, so sizes run
        ' from 6.4 to 40 points. A width of 50 gives 20.
        Const DIVIDER As Double = 2.5
        ' 文字フォントサイズ設定
        l_font_size = Me.Size.Width / DIVIDER

        If Me.Size.Width < L_small_val Then
            l_font_size = L_small_val / DIVIDER
        End If

        If Me.Size.Width > L_large_val Then
            l_font_size = L_large_val / DIVIDER
        End If

        ' 色の設定
        Select Case Me.DayOfWeek
            ' Only 0 and 6 get their own colours; the default -1 and every other value draw black.
            Case 0 ' 日曜
                l_color = Color.Red

            Case 6 ' 土曜
                l_color = Color.Blue

            Case Else
                l_color = Color.Black

        End Select

        ' 無効の場合は、灰色
        If Me.Enabled = False Then
            l_color = Color.Gray

        End If

        ' 設定を適用
        l_font = New Font("Arial", _
                          l_font_size)

        l_Brush = New SolidBrush(l_color)

        ' The whole control area serves as the layout box, and the text is centred in it both
        ' horizontally and vertically.
        Dim l_rec = New System.Drawing.Rectangle(0, 0, Me.Size.Width, Me.Size.Height)


        l_strCenter = New StringFormat()
        l_strCenter.LineAlignment = System.Drawing.StringAlignment.Center
        l_strCenter.Alignment = System.Drawing.StringAlignment.Center

        ' 文字を描画する
        e.Graphics.DrawString(Me.Text, _
                              l_font, _
                              l_Brush, _
                              l_rec, _
                              l_strCenter)
        l_font.Dispose()
        l_Brush.Dispose()
        l_strCenter.Dispose()
    End Sub

End Class

' Paints the control's Text in ForeColor, centred horizontally and placed at the top, with a font
' sized from the control's height. The font, brush and format are created and disposed on every
' Paint.
Imports System.ComponentModel

Public Class MySizableMonth

    <Browsable(True)> _
    Public Overrides Property Text As String = ""

    Private Sub MySizableMonth_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        Dim L_large_val As Double = 30.0
        Dim L_small_val As Double = 8.0

        Dim l_Brush As Brush
        Dim l_font As Font
        Dim l_font_size As Double
        Dim l_strCenter As StringFormat

        ' Font size is the height divided by 1.2, with the height clamped to 8..30, giving about
        ' 6.7 to 25 points. A height of 24 gives 20.
        Const DIVIDER As Double = 1.2

        ' 文字フォントサイズ設定
        l_font_size = Me.Size.Height / DIVIDER

        If Me.Size.Height < L_small_val Then
            l_font_size = L_small_val / DIVIDER
        End If

        If Me.Size.Height > L_large_val Then
            l_font_size = L_large_val / DIVIDER
        End If

        ' 設定を適用
        l_font = New Font("Arial", _
                          l_font_size)

        l_Brush = New SolidBrush(Me.ForeColor)

        Dim l_rec = New System.Drawing.Rectangle(0, 0, Me.Size.Width, Me.Size.Height)


        ' Only horizontal alignment is set, so the text sits at the top of the rectangle.
        l_strCenter = New StringFormat()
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

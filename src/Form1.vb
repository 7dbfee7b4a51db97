''' <summary>
''' Each button validates its input boxes, then fills other boxes with fixed percentages of those
''' amounts and with amounts left after subtracting those shares; results written to boxes are read
''' back as numbers.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Blank or non-numeric text would throw InvalidCastException when converted to Double, so it is reported first.
        If Not IsNumeric(TextBox1.Text) OrElse Not IsNumeric(TextBox2.Text) Then MsgBox("Please enter numbers.") : Return
        TextBox3.Text = TextBox1.Text * 0.05
        TextBox4.Text = TextBox2.Text * 0.3
        TextBox5.Text = TextBox1.Text * 0.03
        ' TextBox4 takes 30% of TextBox2, not TextBox1; for 1000 and 200 the shares are 50, 60 and
        ' 30, leaving 860.
        TextBox6.Text = TextBox1.Text - TextBox3.Text - TextBox4.Text - TextBox5.Text
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not IsNumeric(TextBox7.Text) Then MsgBox("Please enter numbers.") : Return
        TextBox8.Text = TextBox7.Text * 0.04
        TextBox9.Text = TextBox7.Text * 0.09
        TextBox10.Text = TextBox7.Text * 0.03
        ' Both remainders subtract the 3% share; 1000 leaves 930 here and 880 after the 9% share.
        TextBox11.Text = TextBox7.Text - TextBox8.Text - TextBox10.Text
        TextBox12.Text = TextBox7.Text - TextBox9.Text - TextBox10.Text
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Not IsNumeric(TextBox13.Text) Then MsgBox("Please enter numbers.") : Return
        TextBox14.Text = TextBox13.Text * 0.04
        TextBox15.Text = TextBox13.Text * 0.08
        TextBox16.Text = TextBox13.Text * 0.04
        ' Same pattern at 4%, 8% and 4%: 1000 leaves 920 here and 880 next.
        TextBox17.Text = TextBox13.Text - TextBox14.Text - TextBox16.Text
        TextBox18.Text = TextBox13.Text - TextBox15.Text - TextBox16.Text
    End Sub
End Class

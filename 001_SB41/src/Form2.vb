''' <summary>
''' Fills this form's two list boxes and six text boxes from Form1's default instance when it loads,
''' copying the text values only once.
''' </summary>
Public Class Form2
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListBox1.DataSource = Form1.setj
        ListBox2.DataSource = Form1.seta
        TextBox1.Text = Form1.TextBox3.Text
        TextBox2.Text = Form1.TextBox4.Text
        TextBox3.Text = Form1.san
        TextBox4.Text = Form1.fo
        TextBox5.Text = Form1.pa1
        TextBox6.Text = Form1.pa2
    End Sub
End Class

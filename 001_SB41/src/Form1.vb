''' <summary>
''' Builds a rally pattern from the course buttons, files it as a point won or lost, and keeps
''' figures on the won patterns. Course buttons append to the pattern text, and the won and lost
''' buttons pass it to Record. Record stores the pattern, shows the new tally, recomputes every
''' figure from the won list and clears the text for the next point. The figures are plain integer
''' fields, so they keep the values from the last record until the next one.
''' </summary>
Public Class Form1
    ' The pattern of each point won (setj) and lost (seta), and the figures that both Form2s read.
    Public setj As New List(Of String)
    Public seta As New List(Of String)
    Public san, fo, pa1, pa2 As Integer
    Public ss1a, ss2a, ss3, ss3a, sp1a, sd1a, sc1a, ds1a, ds2a, dd1a, dc1a, dc2a, ps1a, ps2a, pd1a As Integer

    Private Sub Course_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click
        ' The arrow goes only between shots, so a pattern never starts with one.
        If TextBox1.Text <> "" Then TextBox1.Text &= "→"
        TextBox1.Text &= CType(sender, Button).Text
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Record(setj, TextBox3)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Record(seta, TextBox4)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Each press opens a new window, and earlier ones stay open.
        Dim tally As New Form2
        tally.Show()
    End Sub

    Private Sub Record(ByVal points As List(Of String), ByVal score As TextBox)
        points.Add(TextBox1.Text)
        score.Text = points.Count
        Recount()
        TextBox1.Text = ""
    End Sub

    ' Each shot is four characters, its course then 前 or 奥; shots are joined by "→".
    Private Sub Recount()
        ' Matches exactly two shots: "フォア前→バック奥" matches, and a three-shot pattern does not.
        san = Count(Function(p) p Like "????→????")
        fo = Count(Function(p) p Like "フォア前→バック奥*")
        ss3 = Count(Function(p) p Like "*ミドル?")
        pa1 = Percent(san)
        pa2 = Percent(fo)
        ss3a = Percent(ss3)
        ss1a = Rate(Function(p) p Like "*フォア?→フォア?→ミドル*")
        ss2a = Rate(Function(p) p Like "*フォア?→バック?→バック?→フォア?→ミドル*")
        sp1a = Rate(Function(p) p Like "*バック?→バック?→フォア*")
        sd1a = Rate(Function(p) p Like "*バック?→バック?→フォア?→バック*")
        sc1a = Rate(Function(p) p Like "*前*奥*")
        ds1a = Rate(Function(p) p Like "*ミドル?→[フバ]*")
        ds2a = Rate(Function(p) p Like "*フォア?→バック?→ミドル?" Or p Like "*バック?→フォア?→ミドル?")
        ' Counts patterns with fewer than three arrows, so at most three shots.
        dd1a = Rate(Function(p) Not p Like "*→*→*→*")
        dc1a = Rate(Function(p) p Like "*フォア?→フォア?→[!フ]???" Or p Like "*ミドル?→ミドル?→[!ミ]???" Or p Like "*バック?→バック?→[!バ]???")
        dc2a = Rate(Function(p) p Like "????→*前*")
        ps1a = Rate(Function(p) p Like "*前→ミドル?→フォア*")
        ps2a = Rate(Function(p) p Like "????→*ミドル*")
        pd1a = Rate(Function(p) p Like "*フォア?→バック*")
    End Sub

    Private Function Count(ByVal rule As Func(Of String, Boolean)) As Integer
        ' Only won points are counted, so lost points never change a figure.
        Return setj.Where(rule).Count()
    End Function

    Private Function Rate(ByVal rule As Func(Of String, Boolean)) As Integer
        Return Percent(Count(rule))
    End Function

    Private Function Percent(ByVal points As Integer) As Integer
        If setj.Count = 0 Then Return 0
        ' Integer division truncates: 2 of 3 won points gives 200 \ 3 = 66.
        Return points * 100 \ setj.Count
    End Function
End Class

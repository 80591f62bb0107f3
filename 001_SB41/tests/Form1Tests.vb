' Drives Form1's default instance by its own buttons, as a user would, and reads the windows that it opens.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form1 As Form1 = My.MyProject.Forms.Form1

    Public Sub New()
        ' PerformClick does nothing on a button that cannot be selected, so the form must be shown
        ' before any test clicks.
        form1.Show()
    End Sub

    ' Closing Form1 disposes it, so the next test gets a new default instance.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The list is copied first because closing a form removes it from Application.OpenForms
        ' during the loop. This also closes every Form2 that a tally opened.
        For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
            open.Close()
        Next
    End Sub

    Private Sub Play(ByVal pattern As String, ByVal result As Button)
        For Each shot As String In pattern.Split("→"c)
            ' Single fails the test unless exactly one button on the form carries the shot's text,
            ' so each shot must be a course button's label.
            form1.Controls.OfType(Of Button)().Single(Function(b) b.Text = shot).PerformClick()
        Next
        ' Button7 files the point as won, and Button8 files it as lost.
        result.PerformClick()
    End Sub

    Private Function Tally() As Form2
        form1.Button9.PerformClick()
        ' Takes the newest Form2, relying on the window just shown coming last in
        ' Application.OpenForms.
        Return Application.OpenForms.OfType(Of Form2)().Last()
    End Function

    <Fact>
    Public Sub RecordsEachPointAsItsPatternAndScore()
        form1.Button1.PerformClick()
        form1.Button6.PerformClick()
        Assert.Equal("フォア前→バック奥", form1.TextBox1.Text)
        form1.Button7.PerformClick()
        Play("ミドル前", form1.Button8)
        Play("バック前→ミドル奥", form1.Button7)

        ' The lost point goes only to seta, and each record cleared TextBox1 before the next point
        ' was built.
        Assert.Equal({"フォア前→バック奥", "バック前→ミドル奥"}, form1.setj)
        Assert.Equal({"ミドル前"}, form1.seta)
        Assert.Equal("2", form1.TextBox3.Text)
        Assert.Equal("1", form1.TextBox4.Text)
        Assert.Equal("", form1.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub TallyShowsBothPatternListsScoresAndAttacks()
        Play("フォア前→バック奥", form1.Button7)
        Play("フォア前→バック奥→ミドル前", form1.Button7)
        Play("ミドル前→フォア奥→バック前→ミドル奥", form1.Button7)
        Play("バック前", form1.Button8)

        Dim tally2 As Form2 = Tally()
        Assert.Equal({"フォア前→バック奥", "フォア前→バック奥→ミドル前", "ミドル前→フォア奥→バック前→ミドル奥"}, tally2.ListBox1.Items.Cast(Of String)())
        Assert.Equal({"バック前"}, tally2.ListBox2.Items.Cast(Of String)())
        ' Two of the three won patterns start with フォア前→バック奥 and one has exactly two shots, which
        ' gives 66 and 33 after truncation. The lost point counts in no figure.
        Assert.Equal({"3", "1", "1", "2", "33", "66"},
                     {tally2.TextBox1.Text, tally2.TextBox2.Text, tally2.TextBox3.Text, tally2.TextBox4.Text, tally2.TextBox5.Text, tally2.TextBox6.Text})
    End Sub

    <Fact>
    Public Sub TallyBeforeAnyPointShowsZerosAndEachPressShowsANewWindow()
        Dim first As Form2 = Tally()
        ' With no won points, Percent returns 0 instead of dividing by zero.
        Assert.Equal({"0", "0", "0", "0", "0", "0"},
                     {first.TextBox1.Text, first.TextBox2.Text, first.TextBox3.Text, first.TextBox4.Text, first.TextBox5.Text, first.TextBox6.Text})

        Play("フォア前→バック奥", form1.Button7)
        Dim second As Form2 = Tally()
        Assert.NotSame(first, second)
        ' One counted point out of one won point makes each rate 100.
        Assert.Equal({"1", "1", "1", "100"}, {second.TextBox1.Text, second.TextBox3.Text, second.TextBox4.Text, second.TextBox6.Text})
    End Sub

    ' For each figure, a near miss won first leaves it at 0; the pattern that counts then raises it.
    <Theory>
    <InlineData("san", "フォア前→バック奥→ミドル前", "フォア前→バック奥")>
    <InlineData("fo", "ミドル前→フォア前→バック奥", "フォア前→バック奥→ミドル前")>
    <InlineData("ss1a", "フォア前→フォア奥→バック前→ミドル奥", "バック前→フォア奥→フォア前→ミドル奥")>
    <InlineData("ss2a", "フォア前→バック奥→フォア奥→ミドル前", "フォア前→バック奥→バック前→フォア奥→ミドル前")>
    <InlineData("ss3", "ミドル前→フォア奥", "フォア前→ミドル奥")>
    <InlineData("ss3a", "ミドル前→フォア奥", "フォア前→ミドル奥")>
    <InlineData("sp1a", "バック前→フォア奥→バック奥", "バック前→バック奥→フォア奥")>
    <InlineData("sd1a", "バック前→バック奥→フォア奥→ミドル前", "バック前→バック奥→フォア奥→バック前")>
    <InlineData("sc1a", "フォア奥→ミドル前", "フォア前→ミドル前→バック奥")>
    <InlineData("ds1a", "フォア前→ミドル奥", "ミドル前→バック奥")>
    <InlineData("ds2a", "バック前→バック奥→ミドル前", "ミドル前→バック奥→フォア前→ミドル奥")>
    <InlineData("dd1a", "フォア前→バック奥→ミドル前→フォア奥", "フォア前→バック奥→ミドル前")>
    <InlineData("dc1a", "フォア前→バック奥→バック前→バック奥", "フォア前→バック奥→バック前→ミドル奥")>
    <InlineData("dc2a", "フォア前→バック奥", "バック奥→フォア前")>
    <InlineData("ps1a", "フォア前→バック奥→ミドル奥→フォア奥", "フォア前→ミドル奥→フォア奥")>
    <InlineData("ps2a", "ミドル前→フォア奥", "フォア前→ミドル奥")>
    <InlineData("pd1a", "バック前→フォア奥", "フォア前→バック奥")>
    Public Sub EachFigureCountsItsPatternAndNotANearMiss(ByVal figure As String, ByVal nearMiss As String, ByVal counts As String)
        ' The figure name must match a public field of Form1 exactly, or GetField returns Nothing.
        Dim field As Reflection.FieldInfo = GetType(Form1).GetField(figure)
        Play(nearMiss, form1.Button7)
        Assert.Equal(0, field.GetValue(form1))
        Play(counts, form1.Button7)
        ' Names ending in "a" hold rates, so one match out of two won points gives 100 \ 2 = 50.
        ' Here ss3 is a count and gives 1, while ss3a gives 50.
        Assert.Equal(If(figure.EndsWith("a"), 50, 1), field.GetValue(form1))
    End Sub
End Class

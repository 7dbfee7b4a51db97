Imports System.Windows.Forms
Imports WindowsApplication15
Imports Xunit

' Drives Form1 as a user would: type into the boxes, click the tab's Calculate button, read the results.
Public Class Form1Tests

    ''' <summary>
    ''' Searches the form's whole control tree and takes the first match, so a missing name throws
    ''' an index error and a control of the wrong kind fails the cast.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(form As Form1, name As String) As T
        Return CType(form.Controls.Find(name, True)(0), T)
    End Function

    ' Shows the form on the tab at tabIndex, fills the given boxes and clicks the named button.
    Private Shared Function Calculate(tabIndex As Integer, button As String, ParamArray inputs As String()) As Form1
        Dim form As New Form1()
        form.Show()
        ' PerformClick does nothing unless the button can be selected, so the form must be shown
        ' and the button's tab selected before clicking.
        Find(Of TabControl)(form, "TabControl1").SelectedIndex = tabIndex
        ' Inputs come as name and text pairs, so an odd count throws on the last pair.
        For i = 0 To inputs.Length - 1 Step 2
            Find(Of TextBox)(form, inputs(i)).Text = inputs(i + 1)
        Next
        Find(Of Button)(form, button).PerformClick()
        Return form
    End Function

    ''' <summary>
    ''' Expected values are box name and text pairs; a failed assertion stops before Close runs.
    ''' </summary>
    Private Shared Sub AssertBoxes(form As Form1, ParamArray expected As String())
        For i = 0 To expected.Length - 1 Step 2
            Assert.Equal(expected(i + 1), Find(Of TextBox)(form, expected(i)).Text)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub FormOpensWithTitleTabsAndIcon()
        Using form As New Form1()
            form.Show()
            Assert.Equal("Crowd Funding Calculator", form.Text)
            Assert.NotNull(form.Icon)
            Dim tabs = Find(Of TabControl)(form, "TabControl1").TabPages
            Assert.Equal({"Kickstarter", "IndieGoGo", "RocketHub"}, tabs.Cast(Of TabPage)().Select(Function(t) t.Text))
        End Using
    End Sub

    <Fact>
    Public Sub KickstarterCalculatesFeesAndMoneyReceived()
        ' Each expected total equals the amount minus the three fees: 1000 - 50 - 30 - 30 = 890.
        AssertBoxes(Calculate(0, "Button1", "TextBox1", "1000", "TextBox2", "100"),
                    "TextBox3", "50", "TextBox4", "30", "TextBox5", "30", "TextBox6", "890")
    End Sub

    <Fact>
    Public Sub IndieGoGoCalculatesFullAndPartialFunding()
        ' Both totals subtract the shared 30 from the amount: 1000 - 40 - 30 = 930 and 1000 - 90 -
        ' 30 = 880.
        AssertBoxes(Calculate(1, "Button2", "TextBox7", "1000"),
                    "TextBox8", "40", "TextBox9", "90", "TextBox10", "30", "TextBox11", "930", "TextBox12", "880")
    End Sub

    <Fact>
    Public Sub RocketHubCalculatesFullAndPartialFunding()
        ' Both totals subtract the shared 40 from the amount: 1000 - 40 - 40 = 920 and 1000 - 80 -
        ' 40 = 880.
        AssertBoxes(Calculate(2, "Button3", "TextBox13", "1000"),
                    "TextBox14", "40", "TextBox15", "80", "TextBox16", "40", "TextBox17", "920", "TextBox18", "880")
    End Sub

    <Theory>
    <InlineData(0, "Button1", "TextBox1", "", "TextBox6")>
    <InlineData(1, "Button2", "TextBox7", "abc", "TextBox11")>
    <InlineData(2, "Button3", "TextBox13", "", "TextBox17")>
    Public Sub NonNumericAmountShowsMessageAndLeavesResultsEmpty(tabIndex As Integer, button As String, box As String, text As String, result As String)
        ' The click's message box is modal: a timer notes it and closes it.
        Dim shown = False
        ' The tick can only fire while the message box's modal loop pumps messages, so it counts
        ' any open form that is not a Form1 as the message box.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If TypeOf open IsNot Form1 Then shown = True : timer.Stop() : open.Close() : Exit For
                                   Next
                               End Sub
        timer.Start()
        AssertBoxes(Calculate(tabIndex, button, box, text), result, "")
        timer.Dispose()
        ' If no modal box appeared, no tick ran during the click, so shown stays false.
        Assert.True(shown)
    End Sub
End Class

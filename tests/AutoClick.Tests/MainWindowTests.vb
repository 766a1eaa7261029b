''' <summary>Form1's window: start, the three browser tabs, the member page, the status bar and exit.</summary>
Public Class MainWindowTests
    Inherits FormTest

    <Fact>
    Public Sub FirstStartWritesDefaultListsAndOpensStartPages()
        StartWith()
        ' On a first start with no data files, Form1 writes one default surf line and one saved
        ' address.
        Assert.Equal({"http://www.soldavex.example,10,1000," & Today.Date}, SurfList())
        Assert.Equal({"http://www.soldavex.example"}, IO.File.ReadAllLines("C:\DATA\address.txt"))
        Assert.Equal({"http://www.soldavex.example"}, Main.ComboBox1.Items.Cast(Of String)())
        ' AxWebBrowser.Navigate only stores the address in Text, which is how each start page is
        ' checked.
        Assert.Equal("http://www.soldavex.example/Software/surf1.html", Main.AxWebBrowser1.Text)
        Assert.Equal("http://www.soldavex.example/Software/surf2.html", Main.AxWebBrowser2.Text)
        Assert.Equal("http://www.soldavex.example/Software/surf3.html", Main.AxWebBrowser3.Text)
        ' At least a second has to pass before panel 1 is checked. Its text must parse with CDate
        ' to a time no more than 2 seconds old.
        Pump(1100)
        Assert.InRange((Date.Now - CDate(Main.StatusBar1.Panels(1).Text)).TotalSeconds, 0, 2)
    End Sub

    <Fact>
    Public Sub GoSavesTheAddressAndTheDropDownOpensIt()
        StartWith()
        Main.ComboBox1.Text = "www.example.org"
        Main.Button1.PerformClick()
        Assert.Equal("www.example.org", IO.File.ReadAllLines("C:\DATA\address.txt").Last())
        Assert.Equal("http://www.example.org", Main.AxWebBrowser1.Text)

        ' DropDown is expected to reload the items from address.txt, and choosing an item
        ' navigates to it. Seen stays empty, so no dialog appeared.
        Raise(Main.ComboBox1, "OnDropDown", EventArgs.Empty)
        Assert.Contains("www.example.org", Main.ComboBox1.Items.Cast(Of String)())
        Main.ComboBox1.SelectedIndex = 0
        Assert.Equal("http://www.soldavex.example", Main.AxWebBrowser1.Text)
        Assert.Empty(Seen)
    End Sub

    <Fact>
    Public Sub MalformedAddressShowsBrowserError()
        StartWith()
        ' "bad address" is not a well-formed absolute URL, so Navigate raises NavigateError, and
        ' Form1 is expected to answer it with this message box.
        Answer("Error 101")
        Main.ComboBox1.Text = "bad address"
        Main.Button1.PerformClick()
        Assert.Equal({"Error 101"}, Seen)
    End Sub

    <Fact>
    Public Sub SurfTabsGoOnlyForAFullHttpAddress()
        StartWith()
        For Each surfTab In {New With {.Page = Main.TabPage2, .Box = Main.TextBox1, .Go = Main.Button2, .View = Main.AxWebBrowser2},
                         New With {.Page = Main.TabPage3, .Box = Main.TextBox2, .Go = Main.Button3, .View = Main.AxWebBrowser3}}
            Main.TabControl1.SelectedTab = surfTab.Page
            ' The Go button follows the box text: the short form and the form without a scheme
            ' leave it disabled, and only the full address enables it.
            surfTab.Box.Text = "http://a.ex"
            Assert.False(surfTab.Go.Enabled)
            surfTab.Box.Text = "www.example.org"
            Assert.False(surfTab.Go.Enabled)
            surfTab.Box.Text = "http://www.a.example"
            Assert.True(surfTab.Go.Enabled)
            surfTab.Go.PerformClick()
            Assert.Equal("http://www.a.example", surfTab.View.Text)
        Next
    End Sub

    <Fact>
    Public Sub BecomeAMemberOpensTheRegisterPage()
        StartWith()
        Main.MenuItem14.PerformClick()
        Assert.Equal("http://www.soldavex.example/members/register.html", Main.AxWebBrowser1.Text)
    End Sub

    <Fact>
    Public Sub StatusBarClickWithNoSurfAddressSaysItCannotRun()
        StartWith()
        Answer("Error")
        ' The click is raised on the third panel before any surfing has set an address, and the
        ' expected result is the "Error" box.
        Raise(Main.StatusBar1, "OnPanelClick", New StatusBarPanelClickEventArgs(Main.StatusBarPanel3, MouseButtons.Left, 1, 0, 0))
        Assert.Equal({"Error"}, Seen)
    End Sub

    <Fact>
    Public Sub ExitAsksAndOnlyYesStopsSurfingAndCloses()
        StartWith()
        ' Surfing starts first so the test can show that answering No leaves Timer2 running and
        ' answering Yes stops it.
        Main.MenuItem6.PerformClick()
        Answer("Exit", "No")
        Main.MenuItem16.PerformClick()
        Assert.True(Main.Visible)
        Assert.True(Main.Timer2.Enabled)

        Answer("Exit", "Yes")
        ClickTool(7)
        Assert.Equal({"Exit", "Exit"}, Seen)
        Assert.False(Main.Visible)
        Assert.False(Main.Timer2.Enabled)
    End Sub
End Class

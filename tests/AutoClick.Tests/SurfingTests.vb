''' <summary>Action > Start, Stop and Restart over the surf list.</summary>
Public Class SurfingTests
    Inherits FormTest

    <Fact>
    Public Sub StartShowsDueSitesInTurnAndCountsViewsDown()
        ' Only the first two lines are due with views left: the third starts tomorrow and the
        ' fourth has 0 views. So the list box shows two entries and surfing opens the first of
        ' them.
        StartWith("http://a.example,01,5," & Today.Date,
                  "http://b.example,01,5," & Today.Date,
                  "http://later.example,01,5," & Today.AddDays(1),
                  "http://spent.example,01,0," & Today.Date)
        Main.MenuItem6.PerformClick()
        Assert.Equal({"http://a.example 01", "http://b.example 01"}, Main.ListBox1.Items.Cast(Of String)())
        Assert.Equal("http://a.example", Main.AxWebBrowser1.Text)
        Assert.Equal("Surfing...", Main.StatusBar1.Panels(0).Text)
        Assert.Equal("http://a.example", Main.StatusBar1.Panels(2).Text)

        ' After one step the browser has moved on to b. b's views fell from 5 to 4, while a's line
        ' is still unchanged.
        Pump(1500)
        Assert.Equal("http://b.example", Main.AxWebBrowser1.Text)
        Assert.Equal("http://b.example", Main.StatusBar1.Panels(2).Text)
        Assert.Equal("http://b.example,01,4," & Today.Date, SurfList()(1))
        Assert.Equal("http://a.example,01,5," & Today.Date, SurfList()(0))
    End Sub

    <Fact>
    Public Sub SiteThatRunsOutIsDroppedAndSurfingEnds()
        ' This site has only one view, so it runs out. The 5000 ms pump leaves time for "The End"
        ' box and for the list box to empty.
        StartWith("http://a.example,01,1," & Today.Date)
        Answer("The End")
        Main.MenuItem6.PerformClick()
        Pump(5000)
        Assert.Equal({"The End"}, Seen)
        Assert.Empty(Main.ListBox1.Items)
        ' The line stays in the file with 0 views instead of being deleted.
        Assert.Equal({"http://a.example,01,0," & Today.Date}, SurfList())
        Assert.Equal("Surfing Stopped!", Main.StatusBar1.Panels(0).Text)
    End Sub

    <Fact>
    Public Sub SiteOf99SecondsStays()
        ' After 1500 ms the 99-second site is still showing and Timer2 is off.
        StartWith("http://a.example,99,5," & Today.Date, "http://b.example,01,5," & Today.Date)
        Main.MenuItem6.PerformClick()
        Pump(1500)
        Assert.False(Main.Timer2.Enabled)
        Assert.Equal("http://a.example", Main.AxWebBrowser1.Text)
    End Sub

    <Fact>
    Public Sub BadDateReplacesTheListWithTheDefault()
        ' "someday" is not a date, so Start shows "Upgrade" and replaces the whole file with the
        ' default line.
        StartWith("http://a.example,01,5,someday")
        Answer("Upgrade")
        Main.MenuItem6.PerformClick()
        Assert.Equal({"Upgrade"}, Seen)
        Assert.Equal({"http://www.soldavex.example,10,1000," & Today.Date}, SurfList())
    End Sub

    <Fact>
    Public Sub ListWithNoSiteToShowIsReplacedWithTheDefault()
        ' Neither line is due with views left, so the file is replaced and nothing is listed.
        StartWith("http://later.example,01,5," & Today.AddDays(1), "http://spent.example,01,0," & Today.Date)
        Answer("No surf list")
        Main.MenuItem6.PerformClick()
        Assert.Equal({"No surf list"}, Seen)
        Assert.Equal({"http://www.soldavex.example,10,1000," & Today.Date}, SurfList())
        Assert.Empty(Main.ListBox1.Items)
    End Sub

    <Fact>
    Public Sub MissingListIsReplacedWithTheDefault()
        StartWith()
        ' The file is deleted after Form1 has started and written its default, so Start finds no
        ' list at all.
        IO.File.Delete("C:\DATA\SurfURL.txt")
        Answer("Default Surf")
        Main.MenuItem6.PerformClick()
        Assert.Equal({"Default Surf"}, Seen)
        Assert.Equal({"http://www.soldavex.example,10,1000," & Today.Date}, SurfList())
    End Sub

    ''' <summary>
    ''' A seconds value of 00 stops surfing whether it is on the first site or the second.
    ''' </summary>
    <Theory>
    <InlineData("00", "01")>
    <InlineData("01", "00")>
    Public Sub SiteOfNoSecondsStopsSurfing(ByVal first As String, ByVal second As String)
        StartWith("http://a.example," & first & ",5," & Today.Date, "http://b.example," & second & ",5," & Today.Date)
        Main.MenuItem6.PerformClick()
        Pump(1500)
        Assert.False(Main.Timer2.Enabled)
        Assert.Equal("Surfing Stopped!", Main.StatusBar1.Panels(0).Text)
    End Sub

    <Fact>
    Public Sub ToolbarStopHaltsAndRestartSurfsAgain()
        StartWith("http://a.example,02,5," & Today.Date)
        ' Tool button 2 starts surfing. After 1200 ms, button 3 stops both timers, resets counter
        ' to 0 and disables itself. Button 5 then starts again from the same list.
        ClickTool(2)
        Assert.True(Main.ToolBar1.Buttons(3).Enabled)
        Pump(1200)
        ClickTool(3)
        Assert.False(Main.Timer2.Enabled)
        Assert.False(Main.Timer3.Enabled)
        Assert.False(Main.ToolBar1.Buttons(3).Enabled)
        Assert.Equal(0, Main.counter)
        Assert.Equal("Surfing Stopped!", Main.StatusBar1.Panels(0).Text)

        ClickTool(5)
        Assert.True(Main.Timer2.Enabled)
        Assert.Equal({"http://a.example 02"}, Main.ListBox1.Items.Cast(Of String)())
        Assert.Equal("Surfing...", Main.StatusBar1.Panels(0).Text)
    End Sub
End Class

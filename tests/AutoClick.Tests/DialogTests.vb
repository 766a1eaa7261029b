''' <summary>The dialogs that Form1 opens from its menus and toolbar.</summary>
Public Class DialogTests
    Inherits FormTest

    ''' <summary>
    ''' Answer is armed before the click because MenuItem2 opens the Surf dialog modally, so
    ''' PerformClick returns only after the timer has filled the dialog and clicked Add. Surf then
    ''' appends one line: NumericUpDown1 = 1 is written as "01" through Format "00", and
    ''' NumericUpDown2 = 3 is written as plain "3".
    ''' </summary>
    Private Sub AddSite(ByVal address As String, ByVal start As Date)
        Answer("Add a new site", "Add", Sub(f)
                                            Dim d = CType(f, Surf)
                                            d.TextBox1.Text = address
                                            d.NumericUpDown1.Value = 1
                                            d.NumericUpDown2.Value = 3
                                            d.DateTimePicker1.Value = start
                                        End Sub)
        Main.MenuItem2.PerformClick()
    End Sub

    ''' <summary>
    ''' Each ListView row is rebuilt by joining its subitem texts with commas. A row made by
    ''' splitting a file line therefore reads back as that same line, so it can be compared directly
    ''' with SurfList.
    ''' </summary>
    Private Function ListedSites() As String()
        Dim sites As String() = Nothing
        Answer("The Surf List", "Close", Sub(f) sites = CType(f, Eliminate).ListView1.Items.Cast(Of ListViewItem)().Select(Function(i) String.Join(",", i.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToArray())
        ' Eliminate fills its list in VisibleChanged, so this snapshot shows the file as it stood
        ' when the dialog opened.
        Main.MenuItem5.PerformClick()
        Return sites
    End Function

    ''' <summary>
    ''' The label is read while the dialog is visible, because statistics_VisibleChanged writes the
    ''' counts only at that point.
    ''' </summary>
    Private Function Statistics() As String
        Dim text As String = Nothing
        Answer("Statistics", "OK", Sub(f) text = CType(f, statistics).Label1.Text)
        ClickTool(6)
        Return text
    End Function

    <Fact>
    Public Sub AddedSitesAreListedCountedAndSurfedFromTheirDate()
        ' StartWith with no lines leaves the folder empty, so the list starts as the single
        ' default line that Form1 writes on first start.
        StartWith()
        AddSite("http://now.example", Today)
        AddSite("http://later.example", Today.AddDays(2))
        ' Both Surf and this line turn the date into text with &, so they use the same culture and
        ' the strings match wherever the test runs.
        Dim expected = {"http://www.soldavex.example,10,1000," & Today.Date, "http://now.example,01,3," & Today.Date, "http://later.example,01,3," & Today.AddDays(2)}
        Assert.Equal(expected, SurfList())
        Assert.Equal(expected, ListedSites())
        ' Worked numbers: three four-field lines give 3 sites. The views add up as 1000 + 3 + 3 =
        ' 1006. The later site starts two days ahead, so only 2 sites are due today.
        Assert.Equal("Sites in the surf list: 3" & vbCrLf & "Sites to show today: 2" & vbCrLf & "Views left in all: 1006", Statistics())

        ' MenuItem6 starts surfing. The list box holds "address seconds" only for sites that are
        ' due, so the later site is left out.
        Main.MenuItem6.PerformClick()
        Assert.Equal({"http://www.soldavex.example 10", "http://now.example 01"}, Main.ListBox1.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub AddRefusesAnEmptyAddress()
        StartWith()
        Dim stillOpen As Boolean
        ' Two timers are armed, and each stops once its caption appears. The message box opened
        ' from inside the dialog's Add click is answered by the second timer.
        Answer("No address")
        Answer("Add a new site", "Cancel", Sub(f)
                                               ' Add with an empty box shows the warning and exits
                                               ' before DialogResult is set. The dialog stays open,
                                               ' and the test then closes it with Cancel.
                                               CType(f, Surf).Button1.PerformClick()
                                               stillOpen = f.Visible
                                           End Sub)
        Main.MenuItem2.PerformClick()
        Assert.Equal({"Add a new site", "No address"}, Seen)
        Assert.True(stillOpen)
        ' Only the default line remains, so nothing was appended.
        Assert.Single(SurfList())
    End Sub

    <Fact>
    Public Sub RemovedSiteLeavesFileListStatisticsAndSurf()
        StartWith("http://a.example,01,5," & Today.Date, "http://b.example,01,5," & Today.Date)
        Answer("Remove a site")
        Answer("The Surf List", "Close", Sub(f)
                                             Dim d = CType(f, Eliminate)
                                             ' The first click has no row selected, so it gives
                                             ' the "Remove a site" warning and removes nothing.
                                             ' Only the second click, after row 0 is selected,
                                             ' removes a row. Eliminate then rewrites the file
                                             ' from the Tag of each remaining row.
                                             d.Button1.PerformClick()
                                             d.ListView1.Items(0).Selected = True
                                             d.Button1.PerformClick()
                                         End Sub)
        Main.MenuItem3.PerformClick()
        Assert.Equal({"The Surf List", "Remove a site"}, Seen)
        Assert.Equal({"http://b.example,01,5," & Today.Date}, SurfList())
        Assert.Equal(SurfList(), ListedSites())
        Assert.StartsWith("Sites in the surf list: 1", Statistics())
        Main.MenuItem6.PerformClick()
        Assert.Equal({"http://b.example 01"}, Main.ListBox1.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub AboutAndContactUsShowTheirTextAndClose()
        StartWith()
        Dim about As String = Nothing, contact As String = Nothing
        ' About and Contact_us share one layout. Contact_us replaces Label1's text in its own
        ' constructor, so each dialog is read separately.
        Answer("About", "OK", Sub(f) about = CType(f, About).Label1.Text)
        Main.MenuItem9.PerformClick()
        Answer("Contact us", "OK", Sub(f) contact = CType(f, Contact_us).Label1.Text)
        Main.MenuItem12.PerformClick()
        Assert.Contains("Version 2.1.0", about)
        Assert.Contains("http://www.soldavex.example", contact)
        ' A count of one means each dialog closed and only Main is left open.
        Assert.Equal(1, Application.OpenForms.Count)
    End Sub

    <Fact>
    Public Sub EachSignButtonOpensItsPageOnce()
        StartWith()
        For Each page In {New With {.Button = "Sign up (FREE)", .Url = "http://www.soldavex.example/members/register.html"},
                          New With {.Button = "Forgotten password", .Url = "http://www.soldavex.example/members/forgotten.html"},
                          New With {.Button = "Sign in", .Url = "http://www.soldavex.example/members/signin.html"}}
            ' Each sign button puts its page address on the clipboard, sets its flag and closes.
            ' The page is expected to open in AxWebBrowser1 as soon as the menu click returns.
            Answer("Sign in to your account", page.Button)
            Main.MenuItem15.PerformClick()
            Assert.Equal(page.Url, Main.AxWebBrowser1.Text)
            ' Navigating elsewhere and then raising Activated checks that the flag was cleared: a
            ' second activation must not open the page again.
            Main.AxWebBrowser1.Navigate("http://www.soldavex.example")
            Raise(Main, "OnActivated", EventArgs.Empty)
            Assert.Equal("http://www.soldavex.example", Main.AxWebBrowser1.Text)
        Next
    End Sub
End Class

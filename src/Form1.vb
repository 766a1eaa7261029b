' Runs a timed browsing rotation from C:\DATA\SurfURL.txt, where each line holds an address,
' two-digit seconds, remaining views and a start date. Surf loads the active lines into ListBox1
' and their counts into hits, then starts the first entry. SwitchURL navigates and arms Timer2,
' whose ticks move to the next row, decrement its count and write it back through UpdateSurf,
' dropping rows that run out. The Stop handler, MenuItem7, turns the timers off and is reused on
' exit and after failures. The address drop-down is backed by C:\DATA\address.txt, and member
' pages open from clipboard text when the sign dialog leaves one of its flags set.
Option Explicit On


Imports System.IO


Public Class Form1

    ''' <summary>
    ''' Each dialog is created once and reused, so values set on it, such as the WinSgn flags read
    ''' in OpenMemberPage, survive between openings.
    ''' </summary>
    Dim WinSurf As New Surf
    Dim WinElim As New Eliminate
    Dim WinAbout As New About
    Dim WinStat As New statistics
    Dim WinSgn As New sign

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Variables Operations"

    ''' <summary>
    ''' Seconds since the current site was shown; Timer3 adds one per tick, and both a site switch
    ''' and Stop reset it to zero.
    ''' </summary>
    Public counter As Integer
    ''' <summary>
    ''' Remaining views for each surf entry, indexed the same as ListBox1.Items; its 256 slots match
    ''' the limit on how many lines Surf keeps.
    ''' </summary>
    Public hits(255) As Integer

#End Region

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Cursor.Current = Cursors.WaitCursor
        WinSurf.ShowDialog()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        WinElim.ShowDialog()
    End Sub

    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        ' MenuItem3 and MenuItem5 open the same dialog instance, so either entry sees the state
        ' left by the other.
        WinElim.ShowDialog()
    End Sub

    Private Sub Form1_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Select Case MessageBox.Show("Are you sure you want to exit?", "Exit", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            Case DialogResult.No
                e.Cancel = True
            Case Else
                ' Runs the Stop handler so both timers are off before the form goes away.
                MenuItem7.PerformClick()
                e.Cancel = False
        End Select
    End Sub


    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        Me.Surf()
    End Sub

    Private Sub Surf()
        ' These do all the work for many things
        Dim MyURLName As String
        Dim ArrayNum As Integer = 0

        ' The Stop Surf button; Stop disables it again.
        ToolBarButton4.Enabled = True

        If ListBox1.Items.Count > 0 Then
            ListBox1.Items.Clear()
        End If

        Dim SurfLine As String
        Try
            ' A missing file or folder is caught by the filter below; other IO errors propagate to
            ' the caller.
            FileOpen(1, "C:\DATA\SurfURL.txt", OpenMode.Input)
        Catch SurfURLnotFound As IO.IOException When TypeOf SurfURLnotFound Is IO.FileNotFoundException Or TypeOf SurfURLnotFound Is IO.DirectoryNotFoundException
            MsgBox("Your surf list was empty. I'll start with default and you can add to your list.", MsgBoxStyle.Exclamation, "Default Surf")

            ' The inner catch creates C:\DATA when the folder itself is missing and writes the
            ' default line again.
            FileClose(1)
            Try
                FileOpen(1, "C:\DATA\SurfURL.txt", OpenMode.Output)
                PrintLine(1, "http://www.soldavex.example,10,1000," & Today.Date)
                FileClose(1)
            Catch errFileOpenDir As IO.DirectoryNotFoundException
                FileClose(1)
                MkDir("C:\DATA")
                FileOpen(1, "C:\DATA\SurfURL.txt", OpenMode.Output)
                PrintLine(1, "http://www.soldavex.example,10,1000," & Today.Date)
                FileClose(1)
            End Try
            ' Surfing does not start on this run; the user has to start it again to read the new
            ' file.
            Exit Sub
        End Try
        ' Stops at end of file or after 256 kept entries, the size of hits; skipped lines do not
        ' count toward the limit.
        While Not EOF(1) And ArrayNum <= 255
            SurfLine = LineInput(1).Trim
            Try
                If SurfLine <> "" Then
                    ' The date is everything after the last comma: LastIndexOf is zero-based and
                    ' Mid is one-based, so +2 lands on the first character after it. A future date
                    ' hides the entry for now, and text CDate cannot read raises
                    ' InvalidCastException, handled below.
                    If CDate(Trim(Mid(SurfLine, SurfLine.LastIndexOf(",") + 2, SurfLine.Length - SurfLine.LastIndexOf(",") + 1))) <= Today.Date Then
                        MyURLName = Mid(SurfLine, 1, SurfLine.IndexOf(",") + 3)
                        ' Starts just past the second comma; the length is generous, but Val stops
                        ' at the next comma, so '1000,d' yields 1000.
                        hits(ArrayNum) = Val(Mid(SurfLine, MyURLName.Length + 2, SurfLine.LastIndexOf(",")))
                        If hits(ArrayNum) > 0 Then
                            ListBox1.Items.Add(Replace(MyURLName, ",", " "))
                            ' Only kept entries advance the index, which keeps hits aligned with
                            ' the ListBox rows.
                            ArrayNum += 1
                        End If
                    End If
                End If
            Catch e As InvalidCastException
                FileClose(1)
                ' A single unparseable date replaces the whole file with the default entry,
                ' discarding every other line.
                Kill("C:\DATA\SurfURL.txt")
                FileOpen(1, "C:\DATA\SurfURL.txt", OpenMode.Output)
                PrintLine(1, "http://www.soldavex.example,10,1000," & Today.Date)
                FileClose(1)
                MessageBox.Show("Please restart with a new surf list!", "Upgrade", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End Try

        End While
        FileClose(1)

        ' With no usable entry the file is reset to the default line and nothing is shown or
        ' started.
        If ArrayNum = 0 Then
            MsgBox("There is no web site in your surf list. Please restart with a new surf list!", MsgBoxStyle.Exclamation, "No surf list")
            FileClose(1)
            Try
                FileOpen(1, "C:\DATA\SurfURL.txt", OpenMode.Output)
                PrintLine(1, "http://www.soldavex.example,10,1000," & Today.Date)
                FileClose(1)
            Catch errFileOpenDir As IO.DirectoryNotFoundException
                FileClose(1)
                MkDir("C:\DATA")
                FileOpen(1, "C:\DATA\SurfURL.txt", OpenMode.Output)
                PrintLine(1, "http://www.soldavex.example,10,1000," & Today.Date)
                FileClose(1)
            End Try

        Else
            ' Selecting row 0 gives Timer2_Tick a starting point; SelectedItem is the 'address
            ' seconds' text SwitchURL expects.
            ListBox1.SelectedIndex = 0
            MyURLName = ListBox1.SelectedItem
            StatusBarPanel1.Text = "Surfing..."
            Try
                ' Throws if the site's seconds are 00, which Timer2.Interval does not accept.
                SwitchURL(MyURLName)
            Catch
                ' Try to avoid race conditions on slow machines.
                ' Make sure we click the Stop buttom first
                MenuItem7.PerformClick()

            End Try

        End If
    End Sub

    Private Sub SwitchURL(ByVal WhatURL As String)
        'Switch it to the url
        'New URL to switch to
        ' These do all the work for many things
        Dim MyURL As String

        ' Stops the current surf so we don't confuse new surf
        '.User paused
        Timer2.Enabled = False
        WhatURL = Trim(WhatURL)
        ' Pick up the URL and remove the seconds from the end
        MyURL = Mid(WhatURL, 1, WhatURL.Length - 3)

        ' Two digits never exceed 99, so converting Val's Double to Byte fits.
        Dim intSecs As Byte = Val(Mid(WhatURL, WhatURL.Length - 1, 2))

        ' Navigation errors are ignored here, and the timers below are armed regardless.
        Try
            AxWebBrowser1.Navigate(MyURL)
            AxWebBrowser1.Refresh()
        Catch
        End Try
        If intSecs <> 99 Then
            Timer2.Enabled = True
            Timer2.Interval = intSecs * 1000
            Timer2.Start()
            Timer3.Enabled = True
            Timer3.Start()
        End If
        ' StatusBar1_PanelClick opens whatever address is shown here.
        StatusBarPanel3.Text = MyURL
    End Sub

    ''' <summary>
    ''' Each tick moves to the next row, wrapping from the last row to row 0, switches to it and
    ''' resets the elapsed counter. For example, with three rows and row 2 selected, the tick
    ''' selects row 0. The newly shown entry then loses one view, which UpdateSurf writes to the
    ''' file; when only one was left, its row and its hits slot are removed.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If ListBox1.Items.Count > 0 Then
            Try
                ' Any SelectedIndex up to Count-2 has a next row; at Count-1 the selection wraps
                ' to row 0.
                If ListBox1.SelectedIndex <= ListBox1.Items.Count - 2 Then
                    ListBox1.SelectedIndex = ListBox1.SelectedIndex + 1
                    SwitchURL(ListBox1.SelectedItem)
                    counter = 0
                Else
                    ListBox1.SelectedIndex = 0
                    SwitchURL(ListBox1.SelectedItem)
                    counter = 0
                End If
            Catch
                ' As in Surf, a site that cannot be switched to (seconds of 00) stops surfing.
                MenuItem7.PerformClick()
                Exit Sub
            End Try
            If hits(ListBox1.SelectedIndex) > 1 Then
                hits(ListBox1.SelectedIndex) = hits(ListBox1.SelectedIndex) - 1
                UpdateSurf(ListBox1.SelectedItem, hits(ListBox1.SelectedIndex))

            Else
                ' Surf skips entries whose count is not above zero, so writing this value keeps
                ' the entry out of later runs.
                UpdateSurf(ListBox1.SelectedItem, hits(ListBox1.SelectedIndex) - 1)
                Dim removedIndex As Integer = ListBox1.SelectedIndex
                ' Shifts the later counts down one slot before the row is removed, so hits stays
                ' aligned with ListBox1.Items; the last slot keeps its old value.
                Array.Copy(hits, removedIndex + 1, hits, removedIndex, hits.Length - removedIndex - 1)
                ListBox1.Items.RemoveAt(removedIndex)
            End If
        Else
            ' Reached once every entry has run out of views.
            MessageBox.Show("Surfing is over!", "The End", MessageBoxButtons.OK, MessageBoxIcon.Information)
            MenuItem7.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Rewrites the surf file through C:\DATA\TmpURL.txt. Any line containing the entry's
    ''' 'address,seconds' text is replaced by that text, the new view count and the line's old date;
    ''' other lines are copied unchanged. It uses file numbers 1 and 2, so neither may be open when
    ''' it runs.
    ''' </summary>
    Private Sub UpdateSurf(ByVal UpURL As String, ByVal ViewsLeft As Integer)
        Dim MySurf As String
        Dim MyDate As String
        Dim MyNewUrl As String
        ' Update the number of surf hits remaining
        MyNewUrl = UpURL.Replace(" ", ",")

        FileOpen(1, "C:\DATA\SurfURL.txt", OpenMode.Input)
        FileOpen(2, "C:\DATA\TmpURL.txt", OpenMode.Output)
        While Not EOF(1)
            MySurf = LineInput(1)
            If InStr(MySurf, MyNewUrl) > 0 Then
                MyDate = Trim(Mid(MySurf, MySurf.LastIndexOf(",") + 2, MySurf.Length - MySurf.LastIndexOf(",") + 1))

                MyNewUrl = MyNewUrl & "," & ViewsLeft & "," & MyDate
                PrintLine(2, MyNewUrl)
            Else
                PrintLine(2, MySurf)
            End If

        End While
        FileClose(1)
        FileClose(2)

        ' The original file is deleted and the temporary copy is renamed into its place.
        Kill("C:\DATA\SurfURL.txt")
        Rename("C:\DATA\TmpURL.txt", "C:\DATA\SurfURL.txt")

    End Sub

    ''' <summary>
    ''' Turns both timers off, disables the Stop Surf button and clears the elapsed count; other
    ''' handlers reach it through PerformClick.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Timer2.Enabled = False
        Timer2.Stop()
        StatusBarPanel1.Text = "Surfing Stopped!"
        ToolBarButton4.Enabled = False
        Timer3.Enabled = False
        Timer3.Stop()
        counter = 0
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        StatusBarPanel2.Text = Date.Now
    End Sub

    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        WinStat.ShowDialog()

    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' Buttons are matched by position, so reordering ToolBar1's buttons changes which menu
        ' item each one triggers.
        Select Case ToolBar1.Buttons.IndexOf(e.Button)
            Case 0
                MenuItem2.PerformClick()
            Case 1
                MenuItem3.PerformClick()
            Case 2
                MenuItem6.PerformClick()
            Case 3
                MenuItem7.PerformClick()
            Case 4
                MenuItem5.PerformClick()
            Case 5
                MenuItem11.PerformClick()
            Case 6
                MenuItem10.PerformClick()
            Case 7
                MenuItem16.PerformClick()
        End Select
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        WinAbout.ShowDialog()
    End Sub

    Private Sub StatusBar1_PanelClick(ByVal sender As Object, ByVal e As System.Windows.Forms.StatusBarPanelClickEventArgs) Handles StatusBar1.PanelClick
        Try
            ' Hands the displayed address to the shell, which opens it with its default handler.
            Process.Start(StatusBarPanel3.Text)

        Catch Win32excep As System.ComponentModel.Win32Exception
        Catch invalidOper As InvalidOperationException
            ' Only InvalidOperationException shows this message, because a Win32Exception falls
            ' into the empty handler above; Beep runs in every case.
            MsgBox("Sorry! I cannot run this program.", MsgBoxStyle.Exclamation, "Error")
        Finally
            Beep()
        End Try
    End Sub

    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        ResetSurf()

    End Sub
    ''' <summary>
    ''' Restarts the rotation from the file, so counts already written by UpdateSurf carry over into
    ''' the new run.
    ''' </summary>
    Private Sub ResetSurf()
        ' you can make user stop, but not restart themselves
        ListBox1.Items.Clear()
        Me.Surf()

    End Sub

    Private Sub AxWebBrowser1_NavigateError(ByVal sender As System.Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_NavigateErrorEvent) Handles AxWebBrowser1.NavigateError
        MessageBox.Show("Browser Error occured!", "Error 101", MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Runs first so that C:\DATA and address.txt exist before address.txt is opened for
        ' reading.
        ChkDir()
        ' It was PAIN til I figured out how to make the drop-down list!
        'Create a combobox listbox drop down to add quick site address'
        ' opens address.txt to read data to the combobox
        FileOpen(1, "C:\DATA\address.txt", OpenMode.Input)
        While Not EOF(1)
            ComboBox1.Items.Add(LineInput(1))
        End While

        FileClose(1)

        AxWebBrowser1.Navigate("http://www.soldavex.example/Software/surf1.html")
        AxWebBrowser2.Navigate("http://www.soldavex.example/Software/surf2.html")
        AxWebBrowser3.Navigate("http://www.soldavex.example/Software/surf3.html")


    End Sub

    ''' <summary>
    ''' Creates the folder and both default files when C:\DATA is missing, or only address.txt when
    ''' the folder exists without it. A missing SurfURL.txt inside an existing folder is left to
    ''' Surf.
    ''' </summary>
    Private Sub ChkDir()
        Dim CurrtDir As New IO.DirectoryInfo("C:\DATA")
        Dim CurrtFile As New IO.FileInfo("C:\DATA\address.txt")

        If Not CurrtDir.Exists Then
            CurrtDir.Create()
            FileOpen(1, "C:\DATA\SurfURL.txt", OpenMode.Output)
            PrintLine(1, "http://www.soldavex.example,10,1000," & Today.Date)
            FileClose(1)

            FileOpen(1, "C:\DATA\address.txt", OpenMode.Output)
            PrintLine(1, "http://www.soldavex.example")
            FileClose(1)
        Else
            If Not CurrtFile.Exists Then
                FileOpen(1, "C:\DATA\address.txt", OpenMode.Output)
                PrintLine(1, "http://www.soldavex.example")
                FileClose(1)
            End If
        End If


    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' The count is shown as seconds; SwitchURL starts this timer together with Timer2.
        counter += 1
        StatusBarPanel4.Text = "Lapsed time: " & counter & " seconds"
    End Sub

    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        ' Creates a new dialog on each click, unlike the reused dialogs held in fields.
        Dim winContact As New Contact_us
        winContact.ShowDialog()
    End Sub

    Private Sub MenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem14.Click
        AxWebBrowser1.Navigate("http://www.soldavex.example/members/register.html")
    End Sub

    Private Sub ComboBox1_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.DropDown
        ' Reloads from the file on every drop-down, so addresses appended by Button1 appear
        ' without a restart.
        ComboBox1.Items.Clear()
        FileOpen(1, "C:\DATA\address.txt", OpenMode.Input)
        While Not EOF(1)
            ComboBox1.Items.Add(LineInput(1))
        End While
        FileClose(1)
    End Sub

    Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
        WinSgn.ShowDialog()
        ' Mono raises no Activated when a modal dialog closes; where it does, the flag is already clear.
        OpenMemberPage()
    End Sub


    ' *** This one saved my butt for back-links ***
    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Every activation checks the sign flags, so returning to the form after an address was
        ' copied can open it.
        OpenMemberPage()

    End Sub
    ''' <summary>
    ''' Navigates AxWebBrowser1 to the clipboard text when the sign dialog's signup, forgotten or
    ''' gofor flag is set, checked in that order. The first match clears only its own flag, so later
    ''' activations do not navigate again. If the clipboard cannot be read, iData stays Nothing;
    ''' VB's And evaluates both sides, so each check raises NullReferenceException, which is caught
    ''' and that block is skipped.
    ''' </summary>
    Private Sub OpenMemberPage()
        ' *** Checks the clipboard for valid URL for our signup pages ***

        Dim iData As IDataObject

        ' Did this to make it work with web pages but still has issues
        Try
            iData = Clipboard.GetDataObject
        Catch e As System.Runtime.InteropServices.ExternalException

        End Try
        Try
            If WinSgn.signup And iData.GetDataPresent(DataFormats.Text) Then
                AxWebBrowser1.Navigate(iData.GetData(DataFormats.Text))
                WinSgn.signup = False
                Exit Sub
            End If
        Catch ex As System.NullReferenceException

        End Try
        Try
            If WinSgn.forgotten And iData.GetDataPresent(DataFormats.Text) Then
                AxWebBrowser1.Navigate(iData.GetData(DataFormats.Text))
                WinSgn.forgotten = False
                Exit Sub
            End If
        Catch ex As System.NullReferenceException

        End Try
        Try
            If WinSgn.gofor And iData.GetDataPresent(DataFormats.Text) Then
                AxWebBrowser1.Navigate(iData.GetData(DataFormats.Text))
                WinSgn.gofor = False
                ' This is the only branch that resets the cursor.
                Cursor.Current = Cursors.Default

                Exit Sub
            End If
        Catch ex As System.NullReferenceException

        End Try

    End Sub

    Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
        ' Closing raises Form1_Closing, which asks for confirmation first.
        Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The text is appended as typed, before AddHttp adds any prefix, and repeats are not
        ' checked.
        FileOpen(1, "C:\DATA\address.txt", OpenMode.Append)
        PrintLine(1, ComboBox1.Text)
        FileClose(1)
        AxWebBrowser1.Navigate(AddHttp(ComboBox1.Text))
    End Sub


    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The saved text is navigated as stored, without passing through AddHttp.
        AxWebBrowser1.Navigate(ComboBox1.SelectedItem)
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        AxWebBrowser2.Navigate(AddHttp(TextBox1.Text))
    End Sub

    Public Function AddHttp(ByVal Address As String) As String
        'This should check the new address and if it's missing http:// because the user typed in
        ' just a host name, it adds it. I got the idea from BoxSurf software.
        If Address.StartsWith("https://") = False And Address.StartsWith("http://") = False And Address.StartsWith("HTTPS://") = False And Address.StartsWith("HTTP://") = False Then
            Address = "http://" & Address
            Return Address
        Else
            ' Don't do anything because it's good.
            Return Address
        End If

    End Function

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If TextBox1.Text.Length >= 12 And TextBox1.Text.StartsWith("http") = True And TextBox1.Text.IndexOf(".") > 0 Then
            Button2.Enabled = True
        Else
            Button2.Enabled = False
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        AxWebBrowser3.Navigate(AddHttp(TextBox2.Text))
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' Applies the same rule as TextBox1_TextChanged, here to Button3.
        If TextBox2.Text.Length >= 12 And TextBox2.Text.StartsWith("http") = True And TextBox2.Text.IndexOf(".") > 0 Then
            Button3.Enabled = True
        Else
            Button3.Enabled = False
        End If
    End Sub
End Class

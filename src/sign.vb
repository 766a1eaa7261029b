Public Class sign

    ''' <summary>
    ''' Set by the button that closed the dialog; Form1.OpenMemberPage then opens the address left
    ''' on the clipboard in the Main browser and clears the flag.
    ''' </summary>
    Public signup, forgotten, gofor As Boolean

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Clipboard.SetDataObject("http://www.soldavex.example/members/register.html")
        signup = True
        Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Clipboard.SetDataObject("http://www.soldavex.example/members/forgotten.html")
        forgotten = True
        Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Form1.OpenMemberPage sets the cursor back once the page is opened.
        Cursor.Current = Cursors.WaitCursor
        Clipboard.SetDataObject("http://www.soldavex.example/members/signin.html")
        gofor = True
        Close()
    End Sub
End Class

Public Class Surf

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Surf_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' The same dialog is shown again and again, so each opening starts with no address and today.
        If Visible Then
            TextBox1.Text = ""
            DateTimePicker1.Value = Today.Date
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text.Trim = "" Then
            MsgBox("Please type the address of the web site.", MsgBoxStyle.Exclamation, "No address")
            Exit Sub
        End If
        ' The line format Form1 reads: URL,seconds as two digits,views left,start date.
        FileOpen(1, "C:\DATA\SurfURL.txt", OpenMode.Append)
        PrintLine(1, TextBox1.Text.Trim & "," & Format(NumericUpDown1.Value, "00") & "," & NumericUpDown2.Value & "," & DateTimePicker1.Value.Date)
        FileClose(1)
        Me.DialogResult = DialogResult.OK
    End Sub
End Class

Public Class Eliminate

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Eliminate_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' Read afresh at each opening: Form1 and the Surf dialog change the file in between.
        Dim MySurf As String
        Dim MyItem As ListViewItem
        If Visible Then
            ListView1.Items.Clear()
            FileOpen(1, "C:\DATA\SurfURL.txt", OpenMode.Input)
            While Not EOF(1)
                MySurf = LineInput(1).Trim
                If MySurf <> "" Then
                    ' URL,seconds,views left,start date, one column each; Tag keeps the line.
                    MyItem = New ListViewItem(Split(MySurf, ","))
                    MyItem.Tag = MySurf
                    ListView1.Items.Add(MyItem)
                End If
            End While
            FileClose(1)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ListView1.SelectedItems.Count = 0 Then
            MsgBox("Please select the web site to remove.", MsgBoxStyle.Exclamation, "Remove a site")
            Exit Sub
        End If
        ListView1.SelectedItems(0).Remove()
        ' The file is written again from the lines still listed.
        FileOpen(1, "C:\DATA\SurfURL.txt", OpenMode.Output)
        For Each MyItem As ListViewItem In ListView1.Items
            PrintLine(1, MyItem.Tag)
        Next
        FileClose(1)
    End Sub
End Class

''' <summary>
''' The About dialog's layout, showing counts from the surf list in place of the version.
''' </summary>
Public Class statistics
    Inherits About

    Public Sub New()
        MyBase.New()

        Me.Name = "statistics"
        Me.Text = "Statistics"

    End Sub

    Private Sub statistics_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' Counted afresh at each opening from the lines URL,seconds,views left,start date.
        Dim MySurf() As String
        Dim Sites, SitesToday, ViewsLeft As Integer
        If Visible Then
            FileOpen(1, "C:\DATA\SurfURL.txt", OpenMode.Input)
            While Not EOF(1)
                MySurf = Split(LineInput(1).Trim, ",")
                If MySurf.Length = 4 Then
                    Sites += 1
                    ViewsLeft += Val(MySurf(2))
                    ' As Form1.Surf lists them: start date come and views left.
                    If IsDate(MySurf(3)) AndAlso CDate(MySurf(3)) <= Today.Date And Val(MySurf(2)) > 0 Then
                        SitesToday += 1
                    End If
                End If
            End While
            FileClose(1)
            Label1.Text = "Sites in the surf list: " & Sites & vbCrLf & "Sites to show today: " & SitesToday & vbCrLf & "Views left in all: " & ViewsLeft
        End If
    End Sub
End Class

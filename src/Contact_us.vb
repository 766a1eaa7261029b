''' <summary>
''' The About dialog's layout, showing how to reach the makers in place of the version.
''' </summary>
Public Class Contact_us
    Inherits About

    Public Sub New()
        MyBase.New()

        Me.Label1.Text = "To reach us, visit our web site:" & vbCrLf & "http://www.soldavex.example"
        Me.Name = "Contact_us"
        Me.Text = "Contact us"

    End Sub

End Class

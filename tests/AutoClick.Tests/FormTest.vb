Imports System.Reflection

''' <summary>
''' Each test runs a new Form1 in a new temporary working directory, where its C:\DATA files go,
''' and answers the modal dialogs it opens from a timer, noting their captions in Seen.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Main As Form1
    Protected ReadOnly Seen As New List(Of String)
    Private ReadOnly Timers As New List(Of Timer)
    Private ReadOnly Answered As New List(Of Form)

    Protected Sub New()
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Main = New Form1
    End Sub

    ''' <summary>Writes the surf list, then starts the program as a user would.</summary>
    Protected Sub StartWith(ParamArray lines() As String)
        If lines.Length > 0 Then
            IO.Directory.CreateDirectory("C:\DATA")
            IO.File.WriteAllLines("C:\DATA\SurfURL.txt", lines)
        End If
        Main.Show()
        Pump(100)
    End Sub

    Protected Shared Function SurfList() As String()
        Return IO.File.ReadAllLines("C:\DATA\SurfURL.txt")
    End Function

    Protected Shared Sub Pump(ByVal ms As Integer)
        Dim until As Date = Now.AddMilliseconds(ms)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Once a window with this caption is open, runs act on it, then clicks the named button
    ''' (none when button is Nothing).
    ''' </summary>
    Protected Sub Answer(ByVal caption As String, Optional ByVal button As String = "OK", Optional ByVal act As Action(Of Form) = Nothing)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim f As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(x) x.Text = caption AndAlso x.Visible)
                               If f Is Nothing Then Exit Sub
                               t.Stop()
                               Seen.Add(caption)
                               Answered.Add(f)
                               If act IsNot Nothing Then act(f)
                               If button IsNot Nothing Then f.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                           End Sub
        Timers.Add(t)
        t.Start()
    End Sub

    ''' <summary>Raises an event the way a click or the window system would, through its On method.</summary>
    Protected Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    Protected Sub ClickTool(ByVal index As Integer)
        Raise(Main.ToolBar1, "OnButtonClick", New ToolBarButtonClickEventArgs(Main.ToolBar1.Buttons(index)))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Main.Visible Then
            Answer("Exit", "Yes")
            Main.Close()
        End If
        Timers.ForEach(Sub(t) t.Dispose())
        ' Mono's finalizer fails on a dialog whose owner is disposed, so each one lets go of it here.
        Answered.ForEach(Sub(f) f.Owner = Nothing)
        Main.Dispose()
    End Sub
End Class

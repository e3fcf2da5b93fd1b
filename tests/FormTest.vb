<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Opens frmWinApp as the program does and reads the commands that the board stand-in logs.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly App As New frmWinApp()
    Private logged As Integer

    Protected Sub New()
        Sent()
        App.Show()
        Application.DoEvents()
    End Sub

    Protected Sub Connect()
        App.cmbCOMPorts.SelectedItem = Environment.GetEnvironmentVariable("BOARD_PORT")
        App.mnuConnect.PerformClick()
    End Sub

    ''' <summary>Connects, opens a tab and forgets what that sent.</summary>
    Protected Sub ConnectOn(ByVal page As TabPage)
        Connect()
        App.tabDRV8834.SelectedTab = page
        Application.DoEvents()
        Sent()
    End Sub

    ''' <summary>The commands that reached the board since the last call.</summary>
    Protected Function Sent() As String()
        Dim lines As String() = IO.File.ReadAllLines(Environment.GetEnvironmentVariable("BOARD_LOG"))
        Dim result As String() = lines.Skip(logged).ToArray()
        logged = lines.Length
        Return result
    End Function

    ''' <summary>Raises a control's event as a user's action does, such as a slider's Scroll.</summary>
    Protected Shared Sub Raise(ByVal control As Control, ByVal onEvent As String, ByVal e As EventArgs)
        control.GetType().GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ''' <summary>Runs an action, closing each message box that it opens.</summary>
    Protected Sub Answering(ByVal action As Action)
        Using closer As New Timer With {.Interval = 100, .Enabled = True}
            AddHandler closer.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot App).ToList().ForEach(Sub(f) f.Close())
            action()
        End Using
    End Sub

    Protected Shared Sub Scroll(ByVal bar As TrackBar, ByVal value As Integer)
        bar.Value = value
        Raise(bar, "OnScroll", EventArgs.Empty)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        App.Dispose()
    End Sub
End Class

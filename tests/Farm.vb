Imports System.Reflection
Imports ProtectTheGrandpasFarm

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in a new working directory, on the program's own default GameForm, and reaches
''' the handlers the way a player does: through the controls' Click, MouseUp and Tick events.
''' </summary>
Public MustInherit Class Farm
    Implements IDisposable

    Protected ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(Dir)
        Environment.CurrentDirectory = Dir
    End Sub

    Protected ReadOnly Property Game As GameForm
        Get
            Return ProtectTheGrandpasFarm.My.MyProject.Forms.GameForm
        End Get
    End Property

    ''' <summary>Shows GameForm as My.Application does; its Load creates HighestScore.txt.</summary>
    Protected Function Start() As Home
        Game.Show()
        Return Game.Home1
    End Function

    ''' <summary>The screen of this type that GameForm shows now.</summary>
    Protected Function Shown(Of T As Control)() As T
        Return Game.Controls.OfType(Of T)().Single(Function(c) c.Visible)
    End Function

    ''' <summary>The one Point window that is open now.</summary>
    Protected Shared Function PointWindow() As Point
        Return Application.OpenForms.OfType(Of Point)().Single()
    End Function

    ''' <summary>Clicks the screen's back button and checks that a new Home is shown instead.</summary>
    Protected Sub AssertBackGoesHome(screen As Control, back As Control)
        Click(back)
        Assert.False(screen.Visible)
        Assert.NotSame(Game.Home1, Shown(Of Home)())
    End Sub

    Protected Function StartGame() As Main
        MouseUp(Start().BtnHomeStart)
        Return Shown(Of Main)()
    End Function

    Protected Shared Function Score(main As Main) As Integer
        Return CInt(main.LabelScore.Text)
    End Function

    Private Shared Sub Raise(target As Object, name As String, e As EventArgs)
        target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    Protected Shared Sub Click(c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    Protected Shared Sub MouseUp(c As Control)
        Raise(c, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
    End Sub

    Protected Shared Sub Tick(t As Timer, Optional times As Integer = 1)
        For i = 1 To times
            Raise(t, "OnTick", EventArgs.Empty)
        Next
    End Sub

    ''' <summary>Runs the action, closing each message box it opens; returns their texts.</summary>
    Protected Shared Function Boxes(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick,
                Sub()
                    For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                        texts.Add(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
                        box.Close()
                    Next
                End Sub
            closer.Start()
            action()
        End Using
        Return texts
    End Function

    ''' <summary>Clicks the hammer nine times, which empties a tiger's bar; returns the message boxes.</summary>
    Protected Shared Function HammerTheTiger(main As Main) As List(Of String)
        Return Boxes(Sub()
                         For i = 1 To 9
                             Click(main.BtnMainHammer)
                         Next
                     End Sub)
    End Function

    Protected Const Title As String = "Protect The Grandpa's Farm"

    ''' <summary>Starts the program as a player does, in this test's working directory.</summary>
    Protected Function Launch() As Process
        Return Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ProtectTheGrandpasFarm.exe") & """") With {.UseShellExecute = False, .WorkingDirectory = Dir})
    End Function

    ''' <summary>Waits for the window of this title, then clicks it at x, y as a player does.</summary>
    Protected Shared Sub ClickWindow(name As String, x As Integer, y As Integer)
        Using xdotool = Process.Start(New ProcessStartInfo("timeout", $"30 xdotool search --sync --onlyvisible --name ""^{name}$"" sleep 1 mousemove --window %1 {x} {y} click 1") With {.UseShellExecute = False})
            xdotool.WaitForExit()
            Assert.Equal(0, xdotool.ExitCode)
        End Using
    End Sub

    ''' <summary>Whether the program ends cleanly within ten seconds; it is killed otherwise.</summary>
    Protected Shared Function Ends(program As Process) As Boolean
        If program.WaitForExit(10000) Then Return program.ExitCode = 0
        program.Kill()
        Return False
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.OfType(Of Form)().ToList()
            f.Dispose()
        Next
        ProtectTheGrandpasFarm.My.MyProject.Forms.GameForm = Nothing
        Application.DoEvents()
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(Dir, True)
    End Sub
End Class

Public Class PortWindowTests
    Inherits FormTest

    <Fact>
    Public Sub StagesRunToSystemReadyForTheKeyAndTheButtonsWork()
        Dim console As frmHackingConsole = OpenConsole()
        For Each key As String In {"4465436-445917-984", "3659512687-35412698547-3215G"}
            Send(console, "!access." & key)
            Dim port As frmPort1 = OpenWindows(Of frmPort1)().Last()
            Assert.Equal("Port " & key, port.Label1.Text)
            Assert.True(WaitFor(Function() port.txtIO.Text.Contains("* System Ready *")))
            Dim stages As String() = {"Port Access Granted: 1", "Connection Status: Good", "Port KEY ID: " & key, "Port STRING ID: ALPHA",
                "Local Port STRING ID: LOCAL_TEMP", "Opening Port Stream...", "* System Ready *"}
            AssertInOrder(port.txtIO.Text, stages)
            AssertInOrder(TempLog(), {"[-] Port " & key & " [-]"}.Concat(stages).ToArray())
            port.btnMini.PerformClick()
            ' Without a window manager, Mono reads a borderless window's state back from X as Normal;
            ' the state that the button set is kept in Mono's own field.
            Assert.Equal(FormWindowState.Minimized, GetType(Form).GetField("window_state", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(port))
            port.btnExit.PerformClick()
            Assert.True(port.IsDisposed)
        Next
    End Sub
End Class

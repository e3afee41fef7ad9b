' One test a job of the main window, on the form as the program creates it and shows it.
Public Class AcceuilTests
    ''' <summary>
    ''' Each test gets a new form, created and shown in SetUp and closed in TearDown, so no state
    ''' carries from one test to the next.
    ''' </summary>
    Private f As Acceuil

    <SetUp>
    Public Sub ShowForm()
        f = New Acceuil()
        f.Show()
    End Sub

    <TearDown>
    Public Sub CloseForm()
        ' Clears marche before closing, so a form left running by the Activate test is closed with
        ' its flag off.
        f.marche = False
        f.Close()
    End Sub

    Private Function Ctl(ByVal name As String) As Control
        ' Finds only direct children of the form by Name; an unknown name gives Nothing, and the
        ' member access that follows then throws.
        Return f.Controls(name)
    End Function

    <Test>
    Public Sub StartRunsTheBeepThreadAt24HoursWithOnlyActivateAndTestEnabled()
        Assert.IsTrue(f.trd.IsAlive AndAlso f.trd.IsBackground)
        ' Index 4 goes with 86400 seconds, so the default entry is the 24-hour duration.
        Assert.AreEqual(4, CType(Ctl("boxAjustePriod"), ComboBox).SelectedIndex)
        Assert.AreEqual(86400, f.durer)
        Assert.IsFalse(f.marche)
        Assert.IsTrue(Ctl("btOn").Enabled)
        Assert.IsFalse(Ctl("btOff").Enabled)
        Assert.AreEqual(Color.Gray, Ctl("btOff").BackColor)
        Assert.IsTrue(Ctl("Tester").Enabled)
    End Sub

    <Test>
    Public Sub EachDurationSetsItsHoursInSeconds()
        Dim box = CType(Ctl("boxAjustePriod"), ComboBox)
        For i = 0 To box.Items.Count - 1
            box.SelectedIndex = i
            ' Val reads the leading number of each entry, so an entry starting with 6 must give
            ' 21600; the entry text is the failure message.
            Assert.AreEqual(CInt(Val(box.Items(i))) * 3600, f.durer, box.Items(i))
        Next
    End Sub

    <Test>
    Public Sub ActivateStartsTheToneAndLeavesOnlyOffEnabled()
        CType(Ctl("btOn"), Button).PerformClick()
        Assert.IsTrue(f.marche)
        Assert.IsTrue(f.trd.IsAlive)
        Assert.IsFalse(Ctl("HP2").Visible)
        Assert.IsFalse(Ctl("btOn").Enabled)
        Assert.AreEqual(Color.Gray, Ctl("btOn").BackColor)
        Assert.IsTrue(Ctl("btOff").Enabled)
        Assert.AreEqual(Color.Tomato, Ctl("btOff").BackColor)
        Assert.IsFalse(Ctl("Tester").Enabled)
        Assert.AreEqual(Color.Gray, Ctl("Tester").BackColor)
    End Sub

    <Test>
    Public Sub TestGreysItselfAfterItsBeep()
        CType(Ctl("Tester"), Button).PerformClick()
        Assert.IsFalse(Ctl("Tester").Enabled)
        Assert.AreEqual(Color.Gray, Ctl("Tester").BackColor)
    End Sub

    <Test>
    Public Sub OffEndsTheProgramWithExitCodeZero()
        ' End would end this test run too, so the program runs in a process of its own (OffChild).
        Dim child = Process.Start(New ProcessStartInfo("mono", """" & GetType(OffChild).Assembly.Location & """") With {.UseShellExecute = False})
        ' Waits at most 60 seconds, then kills a hung child and waits again so that ExitCode can
        ' be read.
        If Not child.WaitForExit(60000) Then child.Kill() : child.WaitForExit()
        ' Only End yields 0; OffChild returns 1 when the program's entry point comes back
        ' normally.
        Assert.AreEqual(0, child.ExitCode)
    End Sub
End Class

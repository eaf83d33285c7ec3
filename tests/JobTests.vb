<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' One test a job of ../shared/PROJECT.md, through the program's own default form instances.
''' </summary>
Public Class JobTests
    Implements IDisposable

    ' Each test starts from new default instances: the ones it used are disposed.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' The list is copied first because disposing a form removes it from Application.OpenForms,
        ' which would otherwise change the collection during the loop.
        For Each form In Application.OpenForms.OfType(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub

    ' Runs the message loop, so that the forms' timers tick, until the condition holds or 10 s pass.
    Private Shared Sub PumpUntil(ByVal condition As Func(Of Boolean))
        Dim deadline = Date.Now.AddSeconds(10)
        ' The condition is tested before any pumping, so a condition that is already true returns
        ' at once; when time runs out the loop just ends and the caller's asserts report the
        ' failure.
        Do Until condition() OrElse Date.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ' Shows start, as the application framework does, and waits for its Timer1 to show Main.
    Private Shared Function ShownMain() As LMTDCalculator.Main
        ' Default instances from My.Forms are the same objects that start's Timer1 handler reaches
        ' through Main, so the test sees the forms the program itself uses.
        Dim forms = Global.LMTDCalculator.My.MyProject.Forms
        forms.start.Show()
        PumpUntil(Function() forms.Main.Visible)
        Return forms.Main
    End Function

    <Fact>
    Public Sub StartShowsMainAndHidesStart()
        Dim main = ShownMain()
        Dim start = Global.LMTDCalculator.My.MyProject.Forms.start
        Assert.True(main.Visible)
        Assert.False(start.Visible)
        Assert.False(start.Timer1.Enabled)
        Assert.Equal({"0", "0"}, {main.Label3.Text, main.Label4.Text})
        Assert.All({main.Label5, main.Label6, main.Label7, main.Label8, main.Label9, main.Label10}, Sub(l) Assert.Equal("'C", l.Text))
    End Sub

    <Fact>
    Public Sub CalculateShowsBothLogMeansAndReportsAnEmptyField()
        Dim main = ShownMain()
        main.TextBox1.Text = "100"
        main.TextBox2.Text = "60"
        main.TextBox3.Text = "20"
        main.TextBox4.Text = "40"
        main.Calculate.PerformClick()
        ' With ends 100, 60, 20 and 40 the expected values are log means: (80 − 20) / ln(80 / 20)
        ' = 43.28 and (60 − 40) / ln(60 / 40) = 49.33; Format makes the text match the current
        ' culture's separators.
        Assert.Equal(Format(43.28, "standard"), main.Label4.Text)
        Assert.Equal(Format(49.33, "standard"), main.Label3.Text)

        ' The message box is modal: a timer of the test's own reads and closes it.
        main.TextBox4.Text = ""
        Dim shown As String = Nothing, alert As Object = Nothing
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Modal).ToList()
                                        Dim flags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                                        ' The text and icon are private fields of the box's form
                                        ' type, read by reflection; a missing field makes GetField
                                        ' return Nothing and this line throw.
                                        shown = CStr(box.GetType().GetField("msgbox_text", flags).GetValue(box))
                                        alert = box.GetType().GetField("alert_type", flags).GetValue(box)
                                        box.Close()
                                    Next
                                End Sub
        ' The timer ticks inside the message loop that the modal box runs while PerformClick
        ' blocks, so it must be started before the click.
        closer.Start()
        main.Calculate.PerformClick()
        closer.Dispose()
        Assert.Equal({"", ""}, {main.Label3.Text, main.Label4.Text})
        ' The expected message comes from the same failed conversion of an empty string, so it
        ' matches in any culture.
        Assert.Equal(Assert.Throws(Of InvalidCastException)(Function() CDbl("")).Message, shown)
        Assert.Equal(MessageBoxIcon.Error.ToString(), alert.ToString())
    End Sub

    <Fact>
    Public Sub UnitsSetAllSixUnitLabels()
        Dim main = ShownMain()
        For Each pick In {(main.KToolStripMenuItem, "'K"), (main.FToolStripMenuItem, "'F"), (main.CToolStripMenuItem, "'C")}
            pick.Item1.PerformClick()
            Assert.All({main.Label5, main.Label6, main.Label7, main.Label8, main.Label9, main.Label10}, Sub(l) Assert.Equal(pick.Item2, l.Text))
        Next
    End Sub

    <Fact>
    Public Sub AboutShowsStartUntilTimer2Ticks()
        Dim main = ShownMain()
        Dim start = Global.LMTDCalculator.My.MyProject.Forms.start
        main.AboutToolStripMenuItem1.PerformClick()
        Assert.True(start.Visible)
        Assert.True(start.Timer2.Enabled)
        ' start hides again on Timer2's first tick, which needs the message loop pumped.
        PumpUntil(Function() Not start.Visible)
        Assert.False(start.Visible)
        Assert.False(start.Timer2.Enabled)
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Dim main = ShownMain()
        main.Button1.PerformClick()
        ' Pumping lets pending closes run before OpenForms is checked.
        PumpUntil(Function() Application.OpenForms.Count = 0)
        Assert.True(main.IsDisposed)
        Assert.Empty(Application.OpenForms)
    End Sub
End Class

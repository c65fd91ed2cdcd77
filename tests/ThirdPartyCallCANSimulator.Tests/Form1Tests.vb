<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class Form1Tests
    <Fact>
    Public Sub Job1And2_StartsTheSimulatorThatAnswersAndClosingEndsIt()
        Using shown As New ShownForm(ownPort:=False)
            Dim form = shown.Form
            Assert.Equal("Device 1", form.cmbWhichDevice.Text)
            form.btnStart.PerformClick()
            form.chkDin3.Checked = True
            Assert.True(shown.WaitFor(Function() form.lblDbg0.Text = "4"), "no debug frame came back from the simulator")
            Dim simulator = CType(GetType(Form1).GetField("MySimulatorInstance", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form), Diagnostics.Process)
            form.Close()
            Assert.True(simulator.WaitForExit(5000), "the simulator still runs")
        End Using
    End Sub
End Class

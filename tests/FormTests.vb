''' <summary>
''' The jobs of Form1.IgnitionPoints.vb, Form1.PvPointsAndRevCopies.vb and
''' Form1.AngleCopiesAndGearSensors.vb on the program's own Form1 default instance.
''' </summary>
Public Class FormTests
    Implements IDisposable

    ''' <summary>
    ''' The program's default Form1 instance from My.Forms. Every test here shows and changes that
    ''' same instance.
    ''' </summary>
    Private ReadOnly form As Form1

    Public Sub New()
        ' Reading the default instance creates a new Form1 when the previous test's Dispose has
        ' set it to Nothing through Fresh.
        form = DalveLin.My.MyProject.Forms.Form1
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Fresh disposes every open window and drops the default instance, so the next test starts
        ' from a new Form1.
        Fresh()
    End Sub

    <Fact>
    Public Sub ProgramStartsWithMainWindow()
        ' The constructor's instance is dropped before Main runs, so the window checked below
        ' comes from the program's own startup.
        DalveLin.My.MyProject.Forms.Form1 = Nothing
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 300}
        ' Main blocks in its message loop until the main window closes, so the checks run from
        ' this tick, which fires inside that loop after 300 ms. Stopping the timer first keeps it
        ' to one tick, and closing the window at the end lets Main return to the assert.
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                Dim main = CType(DalveLin.My.MyProject.Application.OpenForms(0), Form1)
                For Each page As TabPage In main.TabControl1.TabPages
                    seen.Add(page.Text)
                Next
                For Each item As ToolStripItem In main.MenuStrip1.Items
                    seen.Add(item.Name)
                Next
                seen.Add(main.ButtonRead.Text)
                seen.Add(main.ButtonProgram.Text)
                seen.Add(main.Visible.ToString())
                main.Close()
            End Sub
        timer.Start()
        DalveLin.My.MyApplication.Main(New String() {})
        Assert.Equal({"Ignition Parameters", "PV Parameters", "Power Jet Parameters", "Misc",
                      "FileToolStripMenuItem", "ConnectToolStripMenuItem", "AboutToolStripMenuItem",
                      "Read", "Program", "True"}, seen)
    End Sub

    <Fact>
    Public Sub PointCountsEnableTheirPoints()
        ' A count of 10 enables point 10 in every group and leaves point 11 disabled. A count of
        ' 12 enables 11 but not 13, so the count is an inclusive upper bound on the enabled
        ' points.
        form.NrIgnPoints1.Value = 10
        Assert.True(form.Ign1Group3Angle10.Enabled)
        Assert.False(form.Ign1Group1Rpm11.Enabled)
        form.NrIgnPoints1.Value = 12
        Assert.True(form.Ign1Group2Rpm11.Enabled)
        Assert.False(form.Ign1Group2Rpm13.Enabled)

        ' The second ignition map and both PV maps follow the same rule with their own counts: 5
        ' enables point 5 but not 6, 2 enables 2 but not 3, and 6 enables 6 but not 7.
        form.NrIgnPoints2.Value = 5
        Assert.True(form.Ign2Group3Rpm5.Enabled)
        Assert.False(form.Ign2Group1Angle6.Enabled)

        form.Pv1NrPoints.Value = 2
        Assert.True(form.Pv1Group1Rpm2.Enabled)
        Assert.False(form.Pv1Group3Tps3Angle3.Enabled)
        form.Pv2NrPoints.Value = 6
        Assert.True(form.Pv2Group2Tps1Angle6.Enabled)
        Assert.False(form.Pv2Group2Rpm7.Enabled)
    End Sub

    <Fact>
    Public Sub CopyButtonsCopyGroupOneIntoGroupsTwoAndThree()
        ' Revs and angles of each map have separate copy buttons. Each click copies group 1 into
        ' groups 2 and 3 at the same point, which is why the eight expected values come in equal
        ' pairs.
        form.Ign1Group1Rpm7.Value = 4321
        form.Ign2Group1Rpm25.Value = 9876
        form.Ign1Group1Angle3.Value = 12.5D
        form.Ign2Group1Angle25.Value = 7.5D
        form.ButtonCopyIgn1Revs.PerformClick()
        form.ButtonCopyIgn2Revs.PerformClick()
        form.ButtonCopyIgn1Angle.PerformClick()
        form.ButtonCopyIgn2Angle.PerformClick()
        Assert.Equal({4321D, 4321D, 9876D, 9876D, 12.5D, 12.5D, 7.5D, 7.5D},
                     {form.Ign1Group2Rpm7.Value, form.Ign1Group3Rpm7.Value,
                      form.Ign2Group2Rpm25.Value, form.Ign2Group3Rpm25.Value,
                      form.Ign1Group2Angle3.Value, form.Ign1Group3Angle3.Value,
                      form.Ign2Group2Angle25.Value, form.Ign2Group3Angle25.Value})
    End Sub

    <Fact>
    Public Sub GearSensorKeepsExactlyOneChoice()
        ' Checking the speed sensor clears the Honda choice and unchecking it sets that choice
        ' again. Each choice enables only its own group box.
        form.GearSensorSpeed.Checked = True
        Assert.False(form.GearSensorTypeHonda.Checked)
        Assert.True(form.GroupBoxSpeedGearSensor.Enabled)
        Assert.False(form.GroupBoxHondaGearSensor.Enabled)
        form.GearSensorSpeed.Checked = False
        Assert.True(form.GearSensorTypeHonda.Checked)
        Assert.True(form.GroupBoxHondaGearSensor.Enabled)
        Assert.False(form.GroupBoxSpeedGearSensor.Enabled)
    End Sub
End Class

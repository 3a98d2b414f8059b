Imports System.Drawing

''' <summary>One test for each job of the main window, driven through its own controls.</summary>
Public Class JobTests

    <Fact>
    Sub Start_shows_the_default_inputs_in_English()
        Run(Sub(f)
                ' The start-up values in the order Inputs returns them, which is also the order a
                ' save writes them in.
                Assert.Equal({"1", "200", "68", "30", "6", "8", "2000", "0,5", "10", "16", "250", "1", "0,1"}, Inputs(f))
                Assert.Equal("Seldelio Air Calculation", f.Text)
                Assert.Equal("Number of cylinders", f.Label1.Text)
                ' Procent shows the efficiency track bar's value, 90 at start.
                Assert.Equal("90", f.Procent.Text)
            End Sub)
    End Sub

    <Fact>
    Sub Leaving_a_box_turns_it_green_in_range_and_red_otherwise()
        Run(Sub(f)
                ' Enter leaves the box for TrackBar1, so its Validating runs and colours it.
                Enter(f, f.Systempressurebox, "6")
                Assert.Equal(Color.LightGreen, f.Systempressurebox.BackColor)
                ' Empty, not a number, and 30, the first pressure that RuleTests finds too high.
                For Each wrong In {"", "six", "30"}
                    Enter(f, f.Systempressurebox, wrong)
                    Assert.Equal(Color.OrangeRed, f.Systempressurebox.BackColor)
                Next
            End Sub)
    End Sub

    <Fact>
    Sub Calculate_gives_the_air_used_a_year_and_a_month()
        Run(Sub(f)
                f.CalculateBox.PerformClick()
                ' Result turns the sv-SE group separator, a no-break space, into a plain space;
                ' the monthly figure is the yearly one over twelve, 24 912,51 / 12 = 2 076,04.
                Assert.Equal("24 912,51", Result(f.M3_YearBox))
                Assert.Equal("2 076,04", Result(f.M3_YearBox_Mon))
            End Sub)
    End Sub

    <Fact>
    Sub Calculate_gives_the_air_cost_a_year_and_a_month()
        Run(Sub(f)
                f.CalculateBox.PerformClick()
                ' Again a twelfth of the year: 2 491,25 / 12 = 207,604, shown as 207,60.
                Assert.Equal("2 491,25", Result(f.TotCostbox))
                Assert.Equal("207,60", Result(f.TotCostbox_Mon))
            End Sub)
    End Sub

    <Fact>
    Sub Electromechanical_energy_follows_the_efficiency_track_bar()
        Run(Sub(f)
                f.CalculateBox.PerformClick()
                ' 582,50 / 12 = 48,54; the yearly electrical cost equals the energy here, with the
                ' default cost input of 1.
                Assert.Equal("582,50", Result(f.kW_year_box))
                Assert.Equal("48,54", Result(f.kW_mon_box))
                Assert.Equal("582,50", Result(f.EL_year_cost_box))
                ' Slide raises Scroll, which setting Value alone does not; a lower efficiency
                ' gives more energy for the same work, 655,32 against 582,50.
                Slide(f, 80)
                Assert.Equal("80", f.Procent.Text)
                Assert.Equal("655,32", Result(f.kW_year_box))
            End Sub)
    End Sub

    <Fact>
    Sub Clear_empties_the_inputs_and_the_pneumatic_results()
        Run(Sub(f)
                f.CalculateBox.PerformClick()
                f.ClearBox.PerformClick()
                Assert.All(Inputs(f), Sub(text) Assert.Equal("", text))
                ' Only the pneumatic results are checked as cleared; the kW boxes are not checked
                ' here.
                Assert.All({f.M3_YearBox, f.M3_YearBox_Mon, f.TotCostbox, f.TotCostbox_Mon}, Sub(box) Assert.Equal("", box.Text))
                ' Cleared boxes go back to white, neither the green nor the red of validation.
                Assert.Equal(Color.White, f.NOCBox.BackColor)
                Assert.Equal(Color.White, f.kwperm3box.BackColor)
            End Sub)
    End Sub

    <Fact>
    Sub The_language_switches_and_comes_back_after_a_calculation()
        Run(Sub(f)
                f.SwedisToolStripMenuItem.PerformClick()
                Assert.Equal("Antal cylindrar", f.Label1.Text)
                Assert.Equal("Beräkna", f.CalculateBox.Text)
                f.EToolStripMenuItem.PerformClick()
                Assert.Equal("Number of cylinders", f.Label1.Text)

                f.SwedisToolStripMenuItem.PerformClick()
                ' A window opened now still starts in English, so switching the language alone
                ' does not keep it.
                Assert.Equal("Number of cylinders", Open().Label1.Text)
                f.NOCBox.Text = "3"
                ' After Calculate the next window opens in Swedish with three cylinders; Run
                ' deletes the SeldelioPneumatic setting before each test, so nothing carries over
                ' between tests.
                f.CalculateBox.PerformClick()
                Dim again = Open()
                Assert.Equal("Antal cylindrar", again.Label1.Text)
                Assert.Equal("3", again.NOCBox.Text)
            End Sub)
    End Sub

    <Fact>
    Sub Help_shows_one_window_in_the_chosen_language()
        Run(Sub(f)
                f.FormulasToolStripMenuItem.PerformClick()
                ' Each help window replaces the one shown before, so only the newest is visible.
                Assert.True(Showing(Of Formulas)())
                f.CostM3ToolStripMenuItem.PerformClick()
                Assert.True(Showing(Of Costm3)())
                Assert.False(Showing(Of Formulas)())
                f.ButtonCspeed.PerformClick()
                Assert.True(Showing(Of Cspeed)())
                Assert.False(Showing(Of Costm3)())

                f.SwedisToolStripMenuItem.PerformClick()
                ' In Swedish the same buttons open the Swedish windows, while Formulas has one
                ' window for both languages.
                f.ButtonkWm3.PerformClick()
                Assert.True(Showing(Of Costm3Swe)())
                Assert.False(Showing(Of Cspeed)())
                f.ButtonCspeed.PerformClick()
                Assert.True(Showing(Of Cspeedswe)())
                Assert.False(Showing(Of Costm3Swe)())
                f.FormulasToolStripMenuItem.PerformClick()
                Assert.True(Showing(Of Formulas)())
                Assert.False(Showing(Of Cspeedswe)())
            End Sub)
    End Sub
End Class

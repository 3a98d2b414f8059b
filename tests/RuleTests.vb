Imports System.Drawing

''' <summary>The input ranges and the rules that decide which results are shown.</summary>
Public Class RuleTests

    ''' <summary>
    ''' Searches nested containers too; Single throws when no box or more than one box has the name,
    ''' so a renamed box fails the test.
    ''' </summary>
    Private Shared Function Box(f As Form_main, name As String) As TextBox
        Return CType(f.Controls.Find(name, True).Single(), TextBox)
    End Function

    ''' <summary>
    ''' Each row gives a box, a refused low value, an accepted value and a refused high value; the
    ''' two cost boxes refuse 0,01 as well, and the rod's accepted 30 stays under the default bore
    ''' of 68.
    ''' </summary>
    <Theory>
    <InlineData("NOCBox", "0", "999", "1000")>
    <InlineData("Cylinderlengthbox", "0", "4999", "5000")>
    <InlineData("Cylinderborebox", "0", "499", "500")>
    <InlineData("Roddiameterbox", "0", "30", "400")>
    <InlineData("Systempressurebox", "0", "29", "30")>
    <InlineData("Tubediameterbox", "0", "299", "300")>
    <InlineData("Tubelengthbox", "0", "49999", "50000")>
    <InlineData("CylinderSpeedBox", "0", "1,9", "2")>
    <InlineData("Strokesperminutebox", "0", "999", "1000")>
    <InlineData("Hoursperdaybox", "0", "23", "24")>
    <InlineData("Workingdaysperyearbox", "0", "999", "1000")>
    <InlineData("Costperm3box", "0,01", "999", "1000")>
    <InlineData("kwperm3box", "0,01", "999", "1000")>
    Sub Each_box_takes_only_values_inside_its_range(name As String, low As String, inside As String, high As String)
        Run(Sub(f)
                Dim input = Box(f, name)
                ' Both ends are entered before the accepted value, so the box ends in range.
                For Each value In {low, high}
                    Enter(f, input, value)
                    Assert.Equal(Color.OrangeRed, input.BackColor)
                Next
                Enter(f, input, inside)
                Assert.Equal(Color.LightGreen, input.BackColor)
            End Sub)
    End Sub

    <Fact>
    Sub A_rod_wider_than_the_bore_is_refused_until_the_bore_grows()
        Run(Sub(f)
                f.CalculateBox.PerformClick()
                ' 80 is wider than the default bore of 68; a refused value leaves the earlier
                ' results in place.
                Enter(f, f.Roddiameterbox, "80")
                Assert.Equal(Color.OrangeRed, f.Roddiameterbox.BackColor)
                Assert.Equal("24 912,51", Result(f.M3_YearBox))
                Enter(f, f.Cylinderborebox, "100")
                ' Changing the bore validates the rod again, turning it green and recalculating.
                Assert.Equal(Color.LightGreen, f.Roddiameterbox.BackColor)
                Assert.Equal("38 765,18", Result(f.M3_YearBox))
                Enter(f, f.Cylinderborebox, "50")
                Assert.Equal(Color.OrangeRed, f.Roddiameterbox.BackColor)
                ' A bore of 50 refuses the rod of 80 again, and this time the result is emptied.
                Assert.Equal("", f.M3_YearBox.Text)
                Enter(f, f.Roddiameterbox, "50")
                ' A rod as wide as the bore is accepted.
                Assert.Equal(Color.LightGreen, f.Roddiameterbox.BackColor)
                Enter(f, f.Roddiameterbox, "0")
                Enter(f, f.Cylinderborebox, "100")
                ' A rod of 0 stays refused when the bore's change checks it again, since it is
                ' outside the rod's own range.
                Assert.Equal(Color.OrangeRed, f.Roddiameterbox.BackColor)
            End Sub)
    End Sub

    <Fact>
    Sub The_air_cost_needs_the_air_volume_and_the_electromechanical_result_does_not_need_the_tube()
        Run(Sub(f)
                ' Set directly, without Validating, so only Calculate's own checks apply.
                f.Tubediameterbox.Text = ""
                f.CalculateBox.PerformClick()
                Assert.Equal("", f.M3_YearBox.Text)
                Assert.Equal("", f.TotCostbox.Text)
                ' The same energy as with all the defaults.
                Assert.Equal("582,50", Result(f.kW_year_box))
            End Sub)
    End Sub

    <Fact>
    Sub The_air_cost_needs_both_cost_inputs()
        Run(Sub(f)
                ' A non-number in the kW per m3 box still leaves the air volume; only the cost
                ' goes.
                f.kwperm3box.Text = "none"
                f.CalculateBox.PerformClick()
                Assert.Equal("24 912,51", Result(f.M3_YearBox))
                Assert.Equal("", f.TotCostbox.Text)
                Assert.Equal("", f.TotCostbox_Mon.Text)
            End Sub)
    End Sub

    <Fact>
    Sub The_electromechanical_cost_needs_the_cost_input_and_the_kWh_does_not()
        Run(Sub(f)
                f.Costperm3box.Text = ""
                f.CalculateBox.PerformClick()
                ' The energy needs no cost input, but both electrical cost boxes stay empty
                ' without one.
                Assert.Equal("582,50", Result(f.kW_year_box))
                Assert.Equal("", f.EL_year_cost_box.Text)
                Assert.Equal("", f.EL_mon_cost_box.Text)
            End Sub)
    End Sub
End Class

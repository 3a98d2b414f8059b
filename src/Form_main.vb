' Estimates the yearly and monthly compressed-air volume and cost for a set of pneumatic
' cylinders, and the energy and electricity cost of an electric drive making the same strokes.
' Each input box's Validating handler checks its text against a range, colours the box, and sets a
' shared _ok flag. When the value passes, the handler calls Calculation, which computes only the
' result groups whose flags are all True and then writes every box to the registry through
' SaveSetting. Form_main_Load reads those settings back. The Calculate button forces validation by
' moving focus through the boxes. Inputs can also be loaded from .txt files in a fixed folder,
' listed through Direc on a load panel, and two menu handlers switch the visible texts between
' English and Swedish.
Imports System.ComponentModel
Imports System.IO

Public Class Form_main

    ''' <summary>
    ''' Each _ok flag is set False at the start of its box's Validating handler and True only when
    ''' the text is numeric and inside that box's range. Calculation reads the flags instead of
    ''' parsing the text again. ClearBox_Click and the file loader reset all of them to False.
    ''' </summary>
    Dim Number_of_cylinders As Integer = 0, Number_of_cylinders_ok As Boolean = False, Cylinderlengthbox_ok As Boolean = False, Cylinderborebox_ok As Boolean = False, Roddiameterbox_ok As Boolean = False, Systempressurebox_ok As Boolean = False
    Dim Tubediameterbox_ok As Boolean = False, Tubelengthbox_ok As Boolean = False, Strokesperminutebox_ok As Boolean = False, Hoursperdaybox_ok As Boolean = False, Workingdaysperyearbox_ok As Boolean = False
    Dim Costperm3box_ok As Boolean = False, CylinderSpeed_ok As Boolean = False, kwperm3_ok As Boolean = False
    ''' <summary>
    ''' Air results from Calculation, in cubic metres. Q1out uses the full bore area and Q1in the
    ''' bore minus rod area, both per stroke for all cylinders. QStroke_year is strokes per year,
    ''' Qtot the yearly air and QCost its yearly cost.
    ''' </summary>
    Dim Q1out As Decimal, Q1in As Decimal, QStroke_year As Decimal, Qtot As Decimal, QCost As Decimal
    ''' <summary>
    ''' namearray has 26 slots (0 to 25), made anew for each Load. Direc writes one slot per .txt
    ''' file and grows the array when the folder holds more files.
    ''' </summary>
    Dim Nameenter As String, NameTXT As String, mydocpath As String, namearray(25) As String, SaveAs As String = "Save As", Namenotvalid As String = "Name not valid", Therearenofiles As String = "There are no files"
    ''' <summary>
    ''' Message text used by the load code; both language handlers overwrite it together with the
    ''' three strings on the line above.
    ''' </summary>
    Dim notavalidfile As String = "Not a valid file"
    ''' <summary>
    ''' Holds "eng" or "swe" once a language handler has run. It is read from settings in Load,
    ''' written back on every Calculation, and used to pick which help window opens.
    ''' </summary>
    Dim language As String

    ''' <summary>
    ''' Electric-drive results from the third block of Calculation: forces in newtons, power in kW,
    ''' one stroke's time in seconds, yearly running hours, yearly kWh and yearly electricity cost.
    ''' </summary>
    Dim Fout As Decimal, Fin As Decimal, Ftot As Decimal, kw As Decimal, timeforonestrock As Decimal, timetoth As Decimal, kwh As Decimal, Elkost As Decimal

    ''' <summary>
    ''' Recomputes three result groups from the box text and then saves every input. The air block
    ''' needs ten flags. The air-cost block needs the air result plus the cost and kW-per-m³ flags.
    ''' The electric block needs nine flags, including speed but not the tube sizes. It is called by
    ''' each Validating handler on success, by Load and by the trackbar, so a Calculate click runs
    ''' it many times.
    ''' </summary>
    Private Sub Calculation()

        If (Number_of_cylinders_ok = True And Cylinderlengthbox_ok = True And Cylinderborebox_ok = True And
            Roddiameterbox_ok = True And Systempressurebox_ok = True And Tubediameterbox_ok = True _
            And Tubelengthbox_ok = True And Strokesperminutebox_ok = True And Hoursperdaybox_ok = True And Workingdaysperyearbox_ok = True) Then


            ' Free-air volume per out stroke: bore² × length × absolute pressure (gauge + 1), plus
            ' tube diameter² × tube length × gauge pressure, times π/4 with π taken as 3.14, for
            ' all cylinders. The factor 1e-9 turns mm³ into m³. Defaults: (4624×200×7 + 64×2000×6)
            ' × 0.785 × 1e-9 ≈ 0.0056847 m³.
            Q1out = CDec(NOCBox.Text) * 3.14 / 4 * (((CDec(Cylinderborebox.Text) ^ 2) * CDec(Cylinderlengthbox.Text) * (CDec(Systempressurebox.Text) + 1) /
                   1) + (CDec(Tubediameterbox.Text) ^ 2) * CDec(Tubelengthbox.Text) * CDec(Systempressurebox.Text) / 1) * 0.000000001


            ' Same as Q1out, but the cylinder part uses bore² − rod², the area left beside the
            ' rod; the tube part is unchanged. Defaults: ((4624 − 900)×200×7 + 768000) × 0.785 ×
            ' 1e-9 ≈ 0.0046956 m³.
            Q1in = CDec(NOCBox.Text) * 3.14 / 4 * ((((CDec(Cylinderborebox.Text) ^ 2) - (CDec(Roddiameterbox.Text) ^ 2)) * CDec(Cylinderlengthbox.Text)) *
                      (CDec(Systempressurebox.Text) + 1) / 1 + (CDec(Tubediameterbox.Text) ^ 2) * CDec(Tubelengthbox.Text) * CDec(Systempressurebox.Text) / 1) * 0.000000001

            ' Strokes per year = per minute × 60 × hours per day × working days. Defaults: 10 × 60
            ' × 16 × 250 = 2,400,000.
            QStroke_year = CDec(Strokesperminutebox.Text) * 60 * CDec(Hoursperdaybox.Text) * CDec(Workingdaysperyearbox.Text)

            ' Every stroke counts one out and one in movement, so yearly air is (Q1out + Q1in) ×
            ' strokes. Defaults give 0.0103802 × 2,400,000 ≈ 24912.51 m³, or about 2076.04 a
            ' month.
            Qtot = Q1out * QStroke_year + Q1in * (QStroke_year)

            M3_YearBox.Text = FormatNumber(Qtot, 2, True, True, True)
            M3_YearBox_Mon.Text = FormatNumber((Qtot / 12), 2, True, True, True)


        Else
            ' A missing flag blanks the air results, and that empty text is what switches off the
            ' cost block below.
            M3_YearBox.Text = ""
            M3_YearBox_Mon.Text = ""

        End If


        ' Runs only when the air block filled M3_YearBox during this same call, since otherwise
        ' that box was just set to empty.
        If (IsNumeric(M3_YearBox.Text) = True And Costperm3box_ok = True And kwperm3_ok = True) Then

            ' Yearly air cost = Qtot × cost per m³ × kW per m³. With Qtot ≈ 24912.51, cost 1 and
            ' 0.1, it is about 2491.25 a year and 207.60 a month.
            QCost = Qtot * CDbl(Costperm3box.Text) * CDbl(kwperm3box.Text)
            TotCostbox.Text = FormatNumber(QCost, 2, True, True, True)
            TotCostbox_Mon.Text = FormatNumber((QCost / 12), 2, True, True, True)
            Elkost = kwh * CDec(Costperm3box.Text)
        Else
            TotCostbox.Text = ""
            TotCostbox_Mon.Text = ""

        End If

        ' Only cylinder force, travel and timing enter here, so the tube flags are not required.
        ' There is no Else, so when a flag is False the four electric boxes keep what an earlier
        ' call wrote.
        If Number_of_cylinders_ok = True And Cylinderlengthbox_ok = True And Cylinderborebox_ok = True And Roddiameterbox_ok = True _
            And Systempressurebox_ok = True And Strokesperminutebox_ok = True And Hoursperdaybox_ok = True And Workingdaysperyearbox_ok = True And CylinderSpeed_ok = True Then

            ' Extend force in newtons: bore in mm / 10 gives cm, and squared × 0.785 gives the
            ' piston area in cm². Multiplying by pressure × 10 gives newtons, since 1 bar on 1 cm²
            ' is 10 N. Bore 68 at 6 bar: 46.24 × 0.785 × 60 ≈ 2177.90 N.
            Fout = ((CDec(Cylinderborebox.Text) / 10) ^ 2) * 0.785 * CDec(Systempressurebox.Text) * 10


            ' Retract force uses the piston area minus the rod area. For bore 68, rod 30 and 6
            ' bar: (36.2984 − 7.065) × 60 ≈ 1754.00 N.
            Fin = (((CDec(Cylinderborebox.Text) / 10) ^ 2) * 0.785 - ((CDec(Roddiameterbox.Text) / 10) ^ 2) * 0.785) * CDec(Systempressurebox.Text) * 10

            ' Mean of the two directions, one of each per stroke: (2177.90 + 1754.00) / 2 ≈
            ' 1965.95 N.
            Ftot = (Fin + Fout) / 2
            ' Power in kW = force × speed / 1000, for all cylinders. 1965.95 N at 0.5 gives about
            ' 0.983 kW for one cylinder.
            kw = ((Ftot * CDec(CylinderSpeedBox.Text)) / 1000) * CDec(NOCBox.Text)
            ' Strokes per year again: the air block that also sets them is skipped without the
            ' tube sizes.
            QStroke_year = CDec(Strokesperminutebox.Text) * 60 * CDec(Hoursperdaybox.Text) * CDec(Workingdaysperyearbox.Text)
            ' Time of one out-and-back stroke: twice the length, in metres, divided by the speed.
            ' 200 mm at 0.5 gives 0.4 / 0.5 = 0.8 s, and zero speed never reaches here because its
            ' flag would be False.
            timeforonestrock = ((CDec(Cylinderlengthbox.Text) * 2) / 1000) / CDec(CylinderSpeedBox.Text)
            ' Yearly running hours: 0.8 s × 2,400,000 strokes / 3600 ≈ 533.33 h.
            timetoth = timeforonestrock * QStroke_year / 3600

            ' Procent is the drive efficiency in percent, and dividing by it raises the energy
            ' drawn. With the defaults the result is about 582.5 kWh a year. Procent only ever
            ' holds 80 to 100 (the trackbar range), so the divisor stays between 0.8 and 1.0.
            kwh = (timetoth * kw) / (CDec(Procent.Text) / 100)
            kW_year_box.Text = FormatNumber(kwh, 2, True, True, True)
            kW_mon_box.Text = FormatNumber((kwh / 12), 2, True, True, True)
            ' Electricity cost multiplies the yearly kWh by the value in Costperm3box. Defaults
            ' give 582.505 × 1 ≈ 582.51 a year and 48.54 a month.
            If Costperm3box_ok = True Then
                Elkost = kwh * CDec(Costperm3box.Text)
                EL_year_cost_box.Text = FormatNumber(Elkost, 2, True, True, True)
                EL_mon_cost_box.Text = FormatNumber((Elkost / 12), 2, True, True, True)
            Else
                EL_year_cost_box.Text = ""
                EL_mon_cost_box.Text = ""
            End If

        End If


        ' Every call writes all thirteen inputs and the language, including text that failed
        ' validation, so the next Load restores the boxes as they were at the last call. The key
        ' names, "Cylinderlengt" and "kmperm3" among them, must match those in Form_main_Load, or
        ' a stored value is never read back.
        SaveSetting("SeldelioPneumatic", "FormData", "NumberOfCylinders", NOCBox.Text)
        SaveSetting("SeldelioPneumatic", "FormData", "Cylinderlengt", Cylinderlengthbox.Text)
        SaveSetting("SeldelioPneumatic", "FormData", "Cylinderbore", Cylinderborebox.Text)
        SaveSetting("SeldelioPneumatic", "FormData", "Roddiameter", Roddiameterbox.Text)
        SaveSetting("SeldelioPneumatic", "FormData", "Systempressure", Systempressurebox.Text)
        SaveSetting("SeldelioPneumatic", "FormData", "Tubediameter", Tubediameterbox.Text)
        SaveSetting("SeldelioPneumatic", "FormData", "Tubelength", Tubelengthbox.Text)
        SaveSetting("SeldelioPneumatic", "FormData", "CylinderSpeed", CylinderSpeedBox.Text)
        SaveSetting("SeldelioPneumatic", "FormData", "Strokesperminute", Strokesperminutebox.Text)
        SaveSetting("SeldelioPneumatic", "FormData", "Hoursperday", Hoursperdaybox.Text)
        SaveSetting("SeldelioPneumatic", "FormData", "Workingdaysperyear", Workingdaysperyearbox.Text)

        SaveSetting("SeldelioPneumatic", "FormData", "Costperm3", Costperm3box.Text)
        SaveSetting("SeldelioPneumatic", "FormData", "kmperm3", kwperm3box.Text)
        SaveSetting("SeldelioPneumatic", "FormData", "Language", language)
    End Sub
    ''' <summary>
    ''' Pattern shared by the box handlers below. Each clears its flag and colours the box
    ''' orange-red for empty, non-numeric or out-of-range text. For a value strictly inside the
    ''' bounds it sets the flag, colours the box light green and recalculates. e.Cancel is never
    ''' set, so focus always moves on. Here 0 and 1000 fail, while fractions such as 2.5 pass.
    ''' </summary>
    Private Sub NOCBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles NOCBox.Validating
        'This Box validate the amount of cylinders, no limit given from Seldelio

        Number_of_cylinders_ok = False

        If NOCBox.Text = "" Then
            NOCBox.BackColor = Color.OrangeRed

        ElseIf IsNumeric(NOCBox.Text) = False Then
            NOCBox.BackColor = Color.OrangeRed

        ElseIf CDec(NOCBox.Text) > 0 And CDec(NOCBox.Text) < 1000 Then
            Number_of_cylinders_ok = True
            NOCBox.BackColor = Color.LightGreen
            Calculation()

        Else
            NOCBox.BackColor = Color.OrangeRed

        End If

    End Sub
    ''' <summary>
    ''' Cylinder length in mm, strictly between 0 and 5000. Calculation uses it both for the
    ''' cylinder volume and, doubled, for the travel of one stroke.
    ''' </summary>
    Private Sub Cylinderlengthbox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Cylinderlengthbox.Validating
        'This Box validate the Cylinder Length, no limit given from Seldelio

        Cylinderlengthbox_ok = False

        If Cylinderlengthbox.Text = "" Then
            Cylinderlengthbox.BackColor = Color.OrangeRed

        ElseIf IsNumeric(Cylinderlengthbox.Text) = False Then
            Cylinderlengthbox.BackColor = Color.OrangeRed

        ElseIf CDec(Cylinderlengthbox.Text) > 0 And CDec(Cylinderlengthbox.Text) < 5000 Then
            Cylinderlengthbox_ok = True
            Cylinderlengthbox.BackColor = Color.LightGreen
            Calculation()

        Else
            Cylinderlengthbox.BackColor = Color.OrangeRed

        End If

    End Sub
    ''' <summary>
    ''' Bore is accepted strictly between 0 and 500 mm. The rest of the handler keeps the rod flag
    ''' consistent with the new bore, which can turn the rod box red or green without the rod box
    ''' itself being validated.
    ''' </summary>
    Private Sub Cylinderborebox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Cylinderborebox.Validating

        'This Box validate the cylinder bore, if the bore is smaller then the rod, and the rod is ok, the rod box will marked as not ok

        Cylinderborebox_ok = False

        If Cylinderborebox.Text = "" Then
            Cylinderborebox.BackColor = Color.OrangeRed

        ElseIf IsNumeric(Cylinderborebox.Text) = False Then
            Cylinderborebox.BackColor = Color.OrangeRed

        ElseIf CDec(Cylinderborebox.Text) > 0 And CDec(Cylinderborebox.Text) < 500 Then
            Cylinderborebox_ok = True
            Cylinderborebox.BackColor = Color.LightGreen

        Else
            Cylinderborebox.BackColor = Color.OrangeRed

        End If

        ' Compares whenever the bore text is numeric, even if the bore failed its own range. Rod
        ' 70 against bore 68 turns the rod red and clears its flag. CDec on the rod text relies on
        ' the rod flag, which only becomes True after an IsNumeric check.
        If Roddiameterbox_ok = True And IsNumeric(Cylinderborebox.Text) = True Then
            If CDec(Roddiameterbox.Text) > CDec(Cylinderborebox.Text) Then
                Roddiameterbox.BackColor = Color.OrangeRed
                Roddiameterbox_ok = False

            End If

        End If

        ' A rod that failed earlier is accepted again once the bore is larger, if it is inside its
        ' own range. A rod equal to the bore is neither rejected above nor accepted here.
        If Roddiameterbox_ok = False And IsNumeric(Roddiameterbox.Text) = True And IsNumeric(Cylinderborebox.Text) = True Then

            If CDec(Roddiameterbox.Text) < CDec(Cylinderborebox.Text) And CDec(Roddiameterbox.Text) > 0 And CDec(Roddiameterbox.Text) < 400 Then

                Roddiameterbox.BackColor = Color.LightGreen
                Roddiameterbox_ok = True

            End If


        End If

        ' Calculation runs once the rod has been checked against the new bore.
        If Cylinderborebox_ok = True Then Calculation()

    End Sub
    ''' <summary>
    ''' Rod is accepted strictly between 0 and 400 mm and is then compared with the bore only if the
    ''' bore flag is True. If the bore is not yet valid, the rod passes on its own range, and
    ''' Cylinderborebox_Validating makes the comparison later.
    ''' </summary>
    Private Sub Roddiameterbox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Roddiameterbox.Validating
        'This Box validate the rod, if the rod is bigger then the bore, the bore box will marked as not ok

        Roddiameterbox_ok = False

        If Roddiameterbox.Text = "" Then
            Roddiameterbox.BackColor = Color.OrangeRed

        ElseIf IsNumeric(Roddiameterbox.Text) = False Then
            Roddiameterbox.BackColor = Color.OrangeRed

        ElseIf CDec(Roddiameterbox.Text) > 0 And CDec(Roddiameterbox.Text) < 400 Then
            Roddiameterbox_ok = True
            Roddiameterbox.BackColor = Color.LightGreen

        Else
            Roddiameterbox.BackColor = Color.OrangeRed


        End If
        ' Only the rod box and its flag change here; the bore box keeps its colour and flag.
        If Cylinderborebox_ok = True And IsNumeric(Roddiameterbox.Text) = True Then

            If CDec(Roddiameterbox.Text) > CDec(Cylinderborebox.Text) Then
                Roddiameterbox.BackColor = Color.OrangeRed
                Roddiameterbox_ok = False
            End If
        End If
        ' Calculation runs only for a rod that is no wider than the bore.
        If Roddiameterbox_ok = True Then Calculation()


    End Sub
    ''' <summary>
    ''' Strictly between 0 and 30. Calculation treats it as gauge pressure: it adds 1 for the
    ''' cylinder volume but not for the tubes, and multiplies by 10 to get newtons per cm².
    ''' </summary>
    Private Sub Systempressurebox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Systempressurebox.Validating
        'This Box validate the System Pressure, no limit given from Seldelio

        Systempressurebox_ok = False

        If Systempressurebox.Text = "" Then
            Systempressurebox.BackColor = Color.OrangeRed

        ElseIf IsNumeric(Systempressurebox.Text) = False Then
            Systempressurebox.BackColor = Color.OrangeRed

        ElseIf CDec(Systempressurebox.Text) > 0 And CDec(Systempressurebox.Text) < 30 Then
            Systempressurebox_ok = True
            Systempressurebox.BackColor = Color.LightGreen
            Calculation()

        Else
            Systempressurebox.BackColor = Color.OrangeRed

        End If

    End Sub
    ''' <summary>
    ''' Tube diameter, strictly between 0 and 300; only the air block, and through it the air cost,
    ''' reads this value.
    ''' </summary>
    Private Sub Tubediameterbox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Tubediameterbox.Validating
        'This Box validate the Tube Diameter, no limit given from Seldelio

        Tubediameterbox_ok = False

        If Tubediameterbox.Text = "" Then
            Tubediameterbox.BackColor = Color.OrangeRed

        ElseIf IsNumeric(Tubediameterbox.Text) = False Then
            Tubediameterbox.BackColor = Color.OrangeRed

        ElseIf CDec(Tubediameterbox.Text) > 0 And CDec(Tubediameterbox.Text) < 300 Then
            Tubediameterbox_ok = True
            Tubediameterbox.BackColor = Color.LightGreen
            Calculation()

        Else
            Tubediameterbox.BackColor = Color.OrangeRed

        End If

    End Sub
    ''' <summary>
    ''' Tube length, strictly between 0 and 50000. Given the 1e-9 factor in Calculation, it is read
    ''' as millimetres like the other sizes.
    ''' </summary>
    Private Sub Tubelengthbox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Tubelengthbox.Validating
        'This Box validate the Tube Length, no limit given from Seldelio

        Tubelengthbox_ok = False

        If Tubelengthbox.Text = "" Then
            Tubelengthbox.BackColor = Color.OrangeRed

        ElseIf IsNumeric(Tubelengthbox.Text) = False Then
            Tubelengthbox.BackColor = Color.OrangeRed

        ElseIf CDec(Tubelengthbox.Text) > 0 And CDec(Tubelengthbox.Text) < 50000 Then
            Tubelengthbox_ok = True
            Tubelengthbox.BackColor = Color.LightGreen
            Calculation()

        Else
            Tubelengthbox.BackColor = Color.OrangeRed

        End If


    End Sub

    '------------------------------------------------------------------------------------------------

    Private Sub CylinderSpeedBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles CylinderSpeedBox.Validating


        'Speed box 

        CylinderSpeed_ok = False

        ' Speed must be strictly between 0 and 2. Zero is excluded, which matters because
        ' Calculation divides by it for the stroke time. Only the electric block reads this flag.
        If CylinderSpeedBox.Text = "" Then
            CylinderSpeedBox.BackColor = Color.OrangeRed

        ElseIf IsNumeric(CylinderSpeedBox.Text) = False Then
            CylinderSpeedBox.BackColor = Color.OrangeRed

        ElseIf CDec(CylinderSpeedBox.Text) > 0 And CDec(CylinderSpeedBox.Text) < 2 Then
            CylinderSpeed_ok = True
            CylinderSpeedBox.BackColor = Color.LightGreen
            Calculation()

        Else
            CylinderSpeedBox.BackColor = Color.OrangeRed

        End If



    End Sub

    '------------------------------------------------------------------------------------------------

    Private Sub Strokesperminutebox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Strokesperminutebox.Validating
        'This Box validate the Strokes per Minute, I have taken over the values from Seldelio
        Strokesperminutebox_ok = False

        ' Strokes per minute, strictly between 0 and 1000; this feeds the yearly stroke count in
        ' both the air and the electric blocks.
        If Strokesperminutebox.Text = "" Then
            Strokesperminutebox.BackColor = Color.OrangeRed

        ElseIf IsNumeric(Strokesperminutebox.Text) = False Then
            Strokesperminutebox.BackColor = Color.OrangeRed
        ElseIf CDec(Strokesperminutebox.Text) > 0 And CDec(Strokesperminutebox.Text) < 1000 Then
            Strokesperminutebox_ok = True
            Strokesperminutebox.BackColor = Color.LightGreen
            Calculation()

        Else
            Strokesperminutebox.BackColor = Color.OrangeRed

        End If

    End Sub
    Private Sub Hoursperdaybox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Hoursperdaybox.TextChanged

    End Sub
    Private Sub Hoursperdaybox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Hoursperdaybox.Validating
        'This Box validate the Hours per Day, I have taken over the values from Seldelio

        Hoursperdaybox_ok = False

        ' Hours per day must be below 24, so a full 24-hour day is rejected while 23.5 passes.
        If Hoursperdaybox.Text = "" Then
            Hoursperdaybox.BackColor = Color.OrangeRed

        ElseIf IsNumeric(Hoursperdaybox.Text) = False Then
            Hoursperdaybox.BackColor = Color.OrangeRed

        ElseIf CDec(Hoursperdaybox.Text) > 0 And CDec(Hoursperdaybox.Text) < 24 Then
            Hoursperdaybox_ok = True
            Hoursperdaybox.BackColor = Color.LightGreen
            Calculation()

        Else
            Hoursperdaybox.BackColor = Color.OrangeRed

        End If

    End Sub
    Private Sub Workingdaysperyearbox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Workingdaysperyearbox.TextChanged

    End Sub
    Private Sub Workingdaysperyearbox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Workingdaysperyearbox.Validating
        'This Box validate the Working days per Year
        Workingdaysperyearbox_ok = False

        ' Working days per year, strictly between 0 and 1000, so a value such as 400 is accepted.
        If Workingdaysperyearbox.Text = "" Then
            Workingdaysperyearbox.BackColor = Color.OrangeRed

        ElseIf IsNumeric(Workingdaysperyearbox.Text) = False Then
            Workingdaysperyearbox.BackColor = Color.OrangeRed

        ElseIf CDec(Workingdaysperyearbox.Text) > 0 And CDec(Workingdaysperyearbox.Text) < 1000 Then
            Workingdaysperyearbox_ok = True
            Workingdaysperyearbox.BackColor = Color.LightGreen
            Calculation()

        Else
            Workingdaysperyearbox.BackColor = Color.OrangeRed

        End If

    End Sub
    ''' <summary>
    ''' The lower bound 0.01 is exclusive, so 0.01 is rejected and 0.02 passes. The value is the
    ''' price per m³ in the air cost and the multiplier for kWh in the electricity cost.
    ''' </summary>
    Private Sub Costperm3box_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Costperm3box.Validating
        'This Box validate the Cost per m3

        Costperm3box_ok = False

        If Costperm3box.Text = "" Then
            Costperm3box.BackColor = Color.OrangeRed

        ElseIf IsNumeric(Costperm3box.Text) = False Then
            Costperm3box.BackColor = Color.OrangeRed
        ElseIf CDec(Costperm3box.Text) > 0.01 And CDec(Costperm3box.Text) < 1000 Then
            Costperm3box_ok = True
            Costperm3box.BackColor = Color.LightGreen
            Calculation()

        Else
            Costperm3box.BackColor = Color.OrangeRed

        End If

    End Sub

    'kwm3 box
    Private Sub kwperm3box_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles kwperm3box.Validating
        'This Box validate the kW per m3

        kwperm3_ok = False

        ' Same bounds as the cost box. The air-cost block needs this flag; the electric block does
        ' not.
        If kwperm3box.Text = "" Then
            kwperm3box.BackColor = Color.OrangeRed

        ElseIf IsNumeric(kwperm3box.Text) = False Then
            kwperm3box.BackColor = Color.OrangeRed

        ElseIf CDec(kwperm3box.Text) > 0.01 And CDec(kwperm3box.Text) < 1000 Then
            kwperm3_ok = True
            kwperm3box.BackColor = Color.LightGreen
            Calculation()

        Else
            kwperm3box.BackColor = Color.OrangeRed

        End If

    End Sub

    ''' <summary>
    ''' Restores every box from settings, using built-in defaults on first run, and then runs
    ''' Calculation. Setting Text raises no Validating, so all flags are still False, and that call
    ''' only blanks the results and writes the settings back. language is read before the call so
    ''' the stored Language entry is saved unchanged.
    ''' </summary>
    Private Sub Form_main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'Some of the default values in this function is from Seldelio homepage
        NOCBox.Text = GetSetting("SeldelioPneumatic", "FormData", "NumberOfCylinders", "1")
        Cylinderlengthbox.Text = GetSetting("SeldelioPneumatic", "FormData", "Cylinderlengt", "200")
        Cylinderborebox.Text = GetSetting("SeldelioPneumatic", "FormData", "Cylinderbore", "68")
        Roddiameterbox.Text = GetSetting("SeldelioPneumatic", "FormData", "Roddiameter", "30")
        Systempressurebox.Text = GetSetting("SeldelioPneumatic", "FormData", "Systempressure", "6")
        Tubediameterbox.Text = GetSetting("SeldelioPneumatic", "FormData", "Tubediameter", "8")
        Tubelengthbox.Text = GetSetting("SeldelioPneumatic", "FormData", "Tubelength", "2000")
        ' The defaults "0,5" here and "0,1" below use a comma as the decimal mark. CDec and
        ' IsNumeric read text in the current culture, so these are fractions only where the comma
        ' is the decimal separator.
        CylinderSpeedBox.Text = GetSetting("SeldelioPneumatic", "FormData", "CylinderSpeed", "0,5")
        Strokesperminutebox.Text = GetSetting("SeldelioPneumatic", "FormData", "Strokesperminute", "10")
        Hoursperdaybox.Text = GetSetting("SeldelioPneumatic", "FormData", "Hoursperday", "16")
        Workingdaysperyearbox.Text = GetSetting("SeldelioPneumatic", "FormData", "Workingdaysperyear", "250")
        Costperm3box.Text = GetSetting("SeldelioPneumatic", "FormData", "Costperm3", "1")
        kwperm3box.Text = GetSetting("SeldelioPneumatic", "FormData", "kmperm3", "0,1")
        language = GetSetting("SeldelioPneumatic", "FormData", "Language", "eng")
        Calculation()
        Loadpanel.Hide()


        ' Same folder as the literal in Direc; both must be changed together.
        mydocpath = "C:\Pneumatic_use_of_air"
        Dim myfolder As New DirectoryInfo(mydocpath)

        ' Created on start if absent, so Direc's GetFiles and the file path built in
        ' Button1_Click1 find it.
        If myfolder.Exists Then
        Else
            myfolder.Create()
        End If

        ' PerformClick runs the language handler as if it were chosen from the menu. A stored
        ' value other than "swe" or "eng" leaves the designer texts in place.
        If language = "swe" Then
            SwedisToolStripMenuItem.PerformClick()

        ElseIf language = "eng" Then
            EToolStripMenuItem.PerformClick()

        End If
        ' Set after the first Calculation. The integer 90 becomes the text "90", which the
        ' electric block divides by 100.
        Procent.Text = 90

    End Sub

    ''' <summary>
    ''' Selecting each box moves focus, and each move raises Validating on the box being left, so
    ''' with validation enabled every box is checked and recalculated in this order. The bore is
    ''' left before the rod, so the rod is checked against the current bore. NOCBox and then
    ''' TrackBar1 are selected last so that kwperm3box and NOCBox are left too.
    ''' </summary>
    Private Sub CalculateBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateBox.Click

        NOCBox.Select()
        Cylinderlengthbox.Select()
        Cylinderborebox.Select()
        Roddiameterbox.Select()
        Systempressurebox.Select()
        Tubediameterbox.Select()
        Tubelengthbox.Select()
        CylinderSpeedBox.Select()
        Strokesperminutebox.Select()
        Hoursperdaybox.Select()
        Workingdaysperyearbox.Select()
        Costperm3box.Select()
        kwperm3box.Select()
        NOCBox.Select()
        TrackBar1.Select()

    End Sub


    ''' <summary>
    ''' Returns every input to an empty white box and every flag to False, and blanks the air and
    ''' air-cost results; the kW and electricity boxes are not touched. Calculation is not called,
    ''' so the settings keep their last saved values.
    ''' </summary>
    Private Sub ClearBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearBox.Click

        'Clear all the textboxes, clearing the validation, and clearing the reults

        ''''NOC
        NOCBox.Text = ""
        NOCBox.BackColor = Color.White

        ''''Cylinder
        Cylinderlengthbox.Text = ""
        Cylinderlengthbox.BackColor = Color.White

        ''''Bore
        Cylinderborebox.Text = ""
        Cylinderborebox.BackColor = Color.White

        ''''Rod
        Roddiameterbox.Text = ""
        Roddiameterbox.BackColor = Color.White

        ''''Pressure
        Systempressurebox.Text = ""
        Systempressurebox.BackColor = Color.White

        ''''Tube diameter
        Tubediameterbox.Text = ""
        Tubediameterbox.BackColor = Color.White

        ''''Tube lenght
        Tubelengthbox.Text = ""
        Tubelengthbox.BackColor = Color.White
        CylinderSpeedBox.Text = ""
        CylinderSpeedBox.BackColor = Color.White

        ''''Strokes per minute
        Strokesperminutebox.Text = ""
        Strokesperminutebox.BackColor = Color.White

        ''''Hours per day
        Hoursperdaybox.Text = ""
        Hoursperdaybox.BackColor = Color.White

        ''''Working days per year
        Workingdaysperyearbox.Text = ""
        Workingdaysperyearbox.BackColor = Color.White


        ''''Costperm3box
        Costperm3box.Text = ""
        Costperm3box.BackColor = Color.White

        kwperm3box.Text = ""
        kwperm3box.BackColor = Color.White


        TotCostbox.Text = ""
        TotCostbox_Mon.Text = ""


        ''''M3/year
        M3_YearBox.Text = ""


        M3_YearBox_Mon.Text = ""


        Number_of_cylinders_ok = False
        Cylinderlengthbox_ok = False
        Cylinderborebox_ok = False
        Roddiameterbox_ok = False
        Systempressurebox_ok = False
        Tubediameterbox_ok = False
        Tubelengthbox_ok = False
        CylinderSpeed_ok = False
        Strokesperminutebox_ok = False
        Hoursperdaybox_ok = False
        Workingdaysperyearbox_ok = False
        Costperm3box_ok = False
        kwperm3_ok = False

    End Sub
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub M3_YearBox_Mon_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M3_YearBox_Mon.TextChanged

    End Sub
    ''' <summary>
    ''' As an Async Sub, the click handler can await SaveAsmessage; if that task is still running,
    ''' control goes back to the UI message loop at the Await.
    ''' </summary>
    Private Async Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click

        Await SaveAsmessage()

    End Sub

    ''' <summary>
    ''' The ReDim empties the array again, so names from an earlier, larger listing that grew the
    ''' array cannot reappear.
    ''' </summary>
    Private Sub LoadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadToolStripMenuItem.Click
        ReDim namearray(25)
        Direc(namearray)

        ' Slots past the file count stay Nothing and are skipped.
        For index = 0 To namearray.GetUpperBound(0)
            If namearray(index) Is Nothing = False Then
                LoadBox.Items.Add(namearray(index))
            End If
        Next


        ' In VB, Nothing compares equal to "", so an empty folder, with slot 0 still Nothing,
        ' shows the message instead of the panel.
        If namearray(0) = "" Then
            MessageBox.Show(Therearenofiles)
        Else
            Loadpanel.Show()
            ' Hiding the menu keeps Load from being chosen again while the panel is open, which
            ' would add every name a second time. Button1 and X restore the menu and clear the
            ' list.
            MenuStrip1.Hide()

        End If
    End Sub
    ''' <summary>
    ''' Fills args from index 0 with the base names of the folder's .txt files, in the order
    ''' GetFiles returns them; the code does not sort. ByRef lets ReDim Preserve replace the
    ''' caller's array when there are more files than slots, and each extra file grows it by one.
    ''' Slots beyond the file count are left as they were.
    ''' </summary>
    Public Shared Sub Direc(ByRef args() As String)

        Dim i As Integer = 0

        Dim dirName As String = "C:\Pneumatic_use_of_air"


        Dim d As New DirectoryInfo(dirName)
        Dim fileitem As FileInfo
        For Each fileitem In d.GetFiles("*.txt")

            Dim fn As String = fileitem.Name
            If i > args.GetUpperBound(0) Then ReDim Preserve args(i)
            ' Drops the last four characters, the ".txt" extension, so "Line A.txt" becomes "Line
            ' A".
            args(i) = fn.Substring(0, fn.Length - 4)
            i = i + 1
        Next fileitem


    End Sub

    ''' <summary>
    ''' With nothing chosen, it only closes the panel. Otherwise it opens the chosen file, checks
    ''' its header, copies the thirteen values into the boxes and resets the flags. Every path ends
    ''' by clearing the list so the next Load starts empty.
    ''' </summary>
    Private Sub Button1_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If LoadBox.Text = "" Then
            Loadpanel.Hide()
            MenuStrip1.Show()
            LoadBox.Items.Clear()

            Exit Sub

        End If


        Loadpanel.Hide()
        MenuStrip1.Show()


        Dim row As String
        Dim NOC As String, Cylinderlengt As String, Cylinderbore As String, Roddiameter As String, Systempressure As String

        Dim Tubediameter As String, Tubelength As String, CylinderSpeed As String, Strokesperminute As String, Hoursperday As String
        Dim Workingdaysperyear As String, Costperm3 As String, kwperm3 As String


        ' The ".txt" that Direc removed is added back to the chosen name.
        Dim objReader As New StreamReader(mydocpath & "\" & LoadBox.Text & ".txt")
        row = objReader.ReadLine


        ' The first line must be exactly "Pneumatic use of air". Otherwise the reader is closed
        ' and GoTo rensa skips every box assignment, leaving the form as it was.
        If row <> "Pneumatic use of air" Then

            objReader.Close()
            MessageBox.Show(notavalidfile)
            GoTo rensa
        End If

        ' The thirteen lines after the header hold one input each, in this order. ReadLine returns
        ' Nothing past the end of a shorter file, and assigning Nothing to Text leaves that box
        ' empty.
        NOC = objReader.ReadLine
        Cylinderlengt = objReader.ReadLine
        Cylinderbore = objReader.ReadLine
        Roddiameter = objReader.ReadLine
        Systempressure = objReader.ReadLine
        Tubediameter = objReader.ReadLine
        Tubelength = objReader.ReadLine
        CylinderSpeed = objReader.ReadLine
        Strokesperminute = objReader.ReadLine

        Hoursperday = objReader.ReadLine
        Workingdaysperyear = objReader.ReadLine
        Costperm3 = objReader.ReadLine
        kwperm3 = objReader.ReadLine


        ' Closed before the boxes are filled, so the file is not held open while the form is in
        ' use.
        objReader.Close()


        ' Setting Text does not raise Validating, so the loaded values are neither checked nor
        ' calculated here. Results update after Calculate is pressed or each box is left; until
        ' then the flags below are False, so Calculation trusts none of the loaded text.
        NOCBox.Text = NOC
        Cylinderlengthbox.Text = Cylinderlengt
        Cylinderborebox.Text = Cylinderbore
        Roddiameterbox.Text = Roddiameter
        Systempressurebox.Text = Systempressure

        Tubediameterbox.Text = Tubediameter
        Tubelengthbox.Text = Tubelength
        CylinderSpeedBox.Text = CylinderSpeed
        Strokesperminutebox.Text = Strokesperminute

        Hoursperdaybox.Text = Hoursperday
        Workingdaysperyearbox.Text = Workingdaysperyear
        Costperm3box.Text = Costperm3
        kwperm3box.Text = kwperm3
        Number_of_cylinders_ok = False
        Cylinderlengthbox_ok = False
        Cylinderborebox_ok = False
        Roddiameterbox_ok = False
        Systempressurebox_ok = False
        Tubediameterbox_ok = False
        Tubelengthbox_ok = False
        CylinderSpeed_ok = False
        Strokesperminutebox_ok = False
        Hoursperdaybox_ok = False
        Workingdaysperyearbox_ok = False
        Costperm3box_ok = False
        kwperm3_ok = False

' Common end of both paths: the list is cleared whether the file loaded or failed the header
' check.
rensa:
        LoadBox.Items.Clear()


    End Sub


    ''' <summary>
    ''' Switches the user-facing texts, including the message strings used by the load code, to
    ''' Swedish, and sets language, which Calculation saves and the help handlers read. The currency
    ''' labels change to kr, but no figure is converted.
    ''' </summary>
    Private Sub SwedisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SwedisToolStripMenuItem.Click
        language = "swe"
        SaveAs = "Spara som"
        Namenotvalid = "Namnet inte giltig"
        Therearenofiles = "Det finns inga filer"
        notavalidfile = "Inte en giltig fil"
        Label28.Text = "Ladda"
        Button1.Text = "Ladda fil"

        Label22.Text = "Månadsförbrukning"
        Label36.Text = "Månadsförbrukning"
        Label24.Text = "kr"
        Label26.Text = "kr"
        Label32.Text = "kr"
        Label34.Text = "kr"
        Label23.Text = "Årsförbrukning"
        Label35.Text = "Årsförbrukning"
        CalculateBox.Text = "Beräkna"
        ClearBox.Text = "Rensa"


        'Filmeny
        FileToolStripMenuItem.Text = "Fil"
        SaveToolStripMenuItem.Text = "Spara"
        LoadToolStripMenuItem.Text = "Ladda"


        'Språkmeny
        LanguageToolStripMenuItem.Text = "Språk"
        SwedisToolStripMenuItem.Text = "Svenska"
        EToolStripMenuItem.Text = "Engelska"


        'Hjälpmeny
        HelpToolStripMenuItem.Text = "Hjälp"

        Me.Text = "Seldelio Luftberäkning"


        Label1.Text = "Antal cylindrar"
        Label2.Text = "Cylinderlängd"
        Label3.Text = "Cylinderdiameter"
        Label5.Text = "Kolvstångsdiameter"
        Label4.Text = "Systemtryck"
        Label6.Text = "Slangdiameter"
        Label7.Text = "Slanglängd"
        Label10.Text = "Cylindercykel"
        Label9.Text = "Slag per minut"
        Label17.Text = "Timmar per dag"
        Label18.Text = "Arbetsdagar per år"
        Label19.Text = "Luft kostnad"
        Label20.Text = "Kostnad per kW"
        Label21.Text = "kr"
        CostM3ToolStripMenuItem.Text = "Kostnad m3"
        FormulasToolStripMenuItem.Text = "Formler"

        Label29.Text = "Pneumatik"
        Label30.Text = "Elektromekanik"
        Label41.Text = "Verkningsgrad"

    End Sub

    ''' <summary>
    ''' English counterpart of the Swedish handler. Both must set the same controls, or switching
    ''' languages leaves some text in the other language. The currency labels become € with no
    ''' conversion.
    ''' </summary>
    Private Sub EToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EToolStripMenuItem.Click

        language = "eng"
        SaveAs = "Save As"
        Namenotvalid = "Name not valid"
        Therearenofiles = "There are no files"
        notavalidfile = "Not a valid file"
        Label28.Text = "Load"
        Button1.Text = "Load file"

        Label22.Text = "Monthly Consumption"
        Label36.Text = "Monthly Consumption"
        Label24.Text = "€"
        Label32.Text = "€"
        Label34.Text = "€"
        Label26.Text = "€"
        Label23.Text = "Yearly Consumption "
        Label35.Text = "Yearly Consumption "
        CalculateBox.Text = "Calculate"
        ClearBox.Text = "Clear"

        'Filmeny
        FileToolStripMenuItem.Text = "File"
        SaveToolStripMenuItem.Text = "Save"
        LoadToolStripMenuItem.Text = "Load"


        'Språkmeny
        LanguageToolStripMenuItem.Text = "Language"
        SwedisToolStripMenuItem.Text = "Swedish"
        EToolStripMenuItem.Text = "English"


        'Hjälpmeny
        HelpToolStripMenuItem.Text = "Help"

        Me.Text = "Seldelio Air Calculation"


        Label1.Text = "Number of cylinders"
        Label2.Text = "Cylinder lenght"
        Label3.Text = "Cylinder bore"
        Label5.Text = "Rod diameter"
        Label4.Text = "System pressure"
        Label6.Text = "Tube diameter"
        Label7.Text = "Tube lenght"
        Label10.Text = "Cylinder cycle"
        Label9.Text = "Strokes per minute"
        Label17.Text = "Hours per day"
        Label18.Text = "Working days per year"
        Label19.Text = "Air cost"
        Label20.Text = "Cost per kW"
        Label21.Text = "€"
        CostM3ToolStripMenuItem.Text = "Cost m3"
        FormulasToolStripMenuItem.Text = "Formulas"


        Label29.Text = "Pneumatic"
        Label30.Text = "Electromechanical"
        Label41.Text = "Efficiency"
    End Sub

    Private Sub PictureBox3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' Process.Start with a web address opens it in the default browser. The other picture
        ' boxes and the menu item further down do the same with their own addresses.
        Process.Start("http://www.vendor.example/products/electric-tubular-motors")

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Process.Start("http://www.vendor.example/products/electric-tubular-motors")
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Process.Start("http://www.vendor.example/products/high-force-electric-cylinders")
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Process.Start("http://www.vendor.example/")
    End Sub

    Private Sub FormulasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FormulasToolStripMenuItem.Click
        ' Shows Formulas and hides the four windows that the cost and speed buttons open, using
        ' the forms' default instances.
        Formulas.Show()


        Costm3.Hide()
        Costm3Swe.Hide() 'Clean up window if needed
        Cspeed.Hide()
        Cspeedswe.Hide()
    End Sub

    Private Sub CostM3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CostM3ToolStripMenuItem.Click

        Formulas.Hide()

        Cspeed.Hide()
        Cspeedswe.Hide()

        ' Chooses the window that matches language; any other value of language shows nothing.
        If language = "eng" Then

            Costm3.Show()

        ElseIf language = "swe" Then
            Costm3Swe.Show()
        End If

    End Sub

    Private Sub SeldelioToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeldelioToolStripMenuItem.Click
        Process.Start("http://www.vendor.example/")
    End Sub

    Private Sub X_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles X.Click
        Loadpanel.Hide()
        MenuStrip1.Show()
        LoadBox.Items.Clear()
    End Sub

    ''' <summary>
    ''' Procent mirrors the trackbar value as text, and Calculation reruns so the kWh and
    ''' electricity figures follow the efficiency at once. The air results do not depend on it.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll

        Procent.Text = TrackBar1.Value

        Calculation()

    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Process.Start("http://www.vendor.example/products/high-force-electric-cylinders")
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint


    End Sub

    ''' <summary>
    ''' Same pattern as the Cost m3 menu item, but for the Cspeed windows.
    ''' </summary>
    Private Sub ButtonCspeed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCspeed.Click
        Formulas.Hide()
        Costm3.Hide()
        Costm3Swe.Hide()

        If language = "eng" Then
            Cspeed.Show()

        ElseIf language = "swe" Then
            Cspeedswe.Show()
        End If
    End Sub

    ''' <summary>
    ''' Opens the same windows as CostM3ToolStripMenuItem_Click.
    ''' </summary>
    Private Sub ButtonkWm3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonkWm3.Click

        Formulas.Hide()
        Cspeed.Hide()
        Cspeedswe.Hide()

        If language = "eng" Then

            Costm3.Show()

        ElseIf language = "swe" Then
            Costm3Swe.Show()
        End If

    End Sub

    Private Sub Procent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Procent.TextChanged


    End Sub

End Class

Imports System.IO
Imports System.Text

Partial Public Class Form_main
    Inherits System.Windows.Forms.Form

    Async Function SaveAsmessage() As Task
        Nameenter = InputBox(SaveAs)
        NameTXT = "\" & Nameenter & ".txt"
        If Nameenter = "" Or Nameenter = "\" Or Nameenter = "." Then
            MessageBox.Show(Namenotvalid)
            Exit Function
        End If
        ' Deleting first stops a resave from adding to the old contents. Under Mono the delete
        ' does not find the file that MONO_IOMAP maps this path to, so the writer below opens
        ' without append as well.
        If File.Exists(mydocpath & NameTXT) Then File.Delete(mydocpath & NameTXT)
        Dim ToTxt As New StringBuilder
        ' One value per line after the header, in this fixed order; keep the order when adding or
        ' moving fields.
        ToTxt.AppendLine("Pneumatic use of air")
        ToTxt.AppendLine(NOCBox.Text)
        ToTxt.AppendLine(Cylinderlengthbox.Text)
        ToTxt.AppendLine(Cylinderborebox.Text)
        ToTxt.AppendLine(Roddiameterbox.Text)
        ToTxt.AppendLine(Systempressurebox.Text)
        ToTxt.AppendLine(Tubediameterbox.Text)
        ToTxt.AppendLine(Tubelengthbox.Text)
        ToTxt.AppendLine(CylinderSpeedBox.Text)
        ToTxt.AppendLine(Strokesperminutebox.Text)
        ToTxt.AppendLine(Hoursperdaybox.Text)
        ToTxt.AppendLine(Workingdaysperyearbox.Text)
        ToTxt.AppendLine(Costperm3box.Text)
        ToTxt.AppendLine(kwperm3box.Text)
        Using outputFile As New StreamWriter(mydocpath & NameTXT, False)
            Await outputFile.WriteAsync(ToTxt.ToString()) 'Await command is the waiting for the file to be written and created.
        End Using
    End Function
End Class

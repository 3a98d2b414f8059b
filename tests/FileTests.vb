Imports System.IO

''' <summary>File > Save and File > Load, in the tests' own C:/Pneumatic_use_of_air.</summary>
Public Class FileTests

    ''' <summary>
    ''' Thirteen inputs in the order Inputs returns them, each one different from the start-up
    ''' defaults so a load shows in every box; decimals use a comma, as in the sv-SE culture the
    ''' tests run in.
    ''' </summary>
    Private Shared ReadOnly Small As String() = {"2", "100", "32", "12", "5", "6", "1000", "0,3", "20", "8", "200", "2", "0,2"}

    ''' <summary>The lines of a saved file, once the save that ends after an Await has written them all.</summary>
    Private Shared Function Saved(name As String) As String()
        ' Starts empty so that a file that cannot be read yet counts as zero lines and the wait
        ' goes on; after five seconds whatever was read last is returned for the assertion to
        ' report.
        Dim lines As String() = {}
        WaitUntil(Function()
                      Try
                          ' Reading can throw while the file is still missing or held open by the
                          ' writer; FileNotFoundException is an IOException too, so both cases
                          ' just mean try again.
                          lines = File.ReadAllLines(Path.Combine(ProgramFolder, name & ".txt"))
                      Catch ex As IOException
                      End Try
                      ' Fourteen lines are the header plus the thirteen inputs SaveAsmessage
                      ' writes; a resave that appended would give 28 and never match.
                      Return lines.Length = 14
                  End Function)
        Return lines
    End Function

    Private Shared Sub Write(name As String, ParamArray lines() As String)
        File.WriteAllLines(Path.Combine(ProgramFolder, name & ".txt"), lines)
    End Sub

    <Fact>
    Sub Save_writes_the_header_and_the_inputs_and_a_resave_replaces_them()
        Run(Sub(f)
                Answer("first")
                ' The reply is queued before the click because InputBox blocks PerformClick until
                ' the timer set up by Answer closes it.
                f.SaveToolStripMenuItem.PerformClick()
                Assert.Equal({"Save As"}, Dialogs)
                Assert.Equal({"Pneumatic use of air"}.Concat(Inputs(f)), Saved("first"))

                f.NOCBox.Text = "5"
                Answer("first")
                f.SaveToolStripMenuItem.PerformClick()
                ' The resave deletes the old file before its first Await, so only the new contents
                ' can reach fourteen lines; the second line shows the changed cylinder count.
                Assert.Equal({"Pneumatic use of air", "5"}, Saved("first").Take(2))
            End Sub)
    End Sub

    <Fact>
    Sub Save_with_an_empty_name_writes_nothing()
        Run(Sub(f)
                ' The second reply only closes the "Name not valid" message box.
                Answer("", "")
                f.SaveToolStripMenuItem.PerformClick()
                Assert.Equal({"Save As", "Name not valid"}, Dialogs)
                ' The name check exits before any delete or write, so the folder that Run emptied
                ' stays empty.
                Assert.Empty(Directory.GetFiles(ProgramFolder))
            End Sub)
    End Sub

    <Fact>
    Sub Load_lists_the_files_and_puts_the_chosen_one_in_the_boxes()
        Run(Sub(f)
                Write("small", {"Pneumatic use of air"}.Concat(Small).ToArray())
                Write("large", {"Pneumatic use of air"}.Concat(Inputs(f)).ToArray())
                f.LoadToolStripMenuItem.PerformClick()
                Assert.True(f.Loadpanel.Visible)
                Assert.False(f.MenuStrip1.Visible)
                ' The listing order is not fixed, so the names are sorted before comparing; they
                ' are listed without the .txt extension.
                Assert.Equal({"large", "small"}, f.LoadBox.Items.Cast(Of String)().OrderBy(Function(n) n))

                f.LoadBox.SelectedItem = "small"
                f.Button1.PerformClick()
                Assert.Equal(Small, Inputs(f))
                Assert.False(f.Loadpanel.Visible)
                Assert.True(f.MenuStrip1.Visible)

                f.LoadToolStripMenuItem.PerformClick()
                ' X closes the panel without loading and leaves the list empty for the next open.
                f.X.PerformClick()
                Assert.False(f.Loadpanel.Visible)
                Assert.True(f.MenuStrip1.Visible)
                Assert.Empty(f.LoadBox.Items)
            End Sub)
    End Sub

    <Fact>
    Sub Load_lists_more_than_26_files_and_trusts_no_loaded_value()
        Run(Sub(f)
                f.CalculateBox.PerformClick()
                ' Twenty-seven files, one past 26, each with only two values after the header, the
                ' second of them not a number.
                For i = 1 To 27
                    Write("set" & i, "Pneumatic use of air", "1", "fast")
                Next
                f.LoadToolStripMenuItem.PerformClick()
                Assert.Equal(27, f.LoadBox.Items.Count)
                f.LoadBox.SelectedItem = "set27"
                f.Button1.PerformClick()
                Assert.Equal("fast", f.Cylinderlengthbox.Text)
                ' Calculate ran before the load; sliding the track bar recalculates, and the
                ' non-numeric length must leave the air volume empty.
                Slide(f, 80)
                Assert.Equal("", f.M3_YearBox.Text)
            End Sub)
    End Sub

    <Fact>
    Sub Load_refuses_a_file_without_the_header()
        Run(Sub(f)
                Write("notes", {"Shopping list"}.Concat(Small).ToArray())
                Dim before = Inputs(f)
                f.LoadToolStripMenuItem.PerformClick()
                f.LoadBox.SelectedItem = "notes"
                ' The single reply closes the "Not a valid file" message.
                Answer("")
                f.Button1.PerformClick()
                Assert.Equal({"Not a valid file"}, Dialogs)
                ' Refusing the file leaves every input as it was.
                Assert.Equal(before, Inputs(f))
            End Sub)
    End Sub

    <Fact>
    Sub Load_from_an_empty_folder_says_there_are_no_files()
        Run(Sub(f)
                ' Run recreated the program folder empty, so there is nothing to list and the
                ' panel stays hidden.
                Answer("")
                f.LoadToolStripMenuItem.PerformClick()
                Assert.Equal({"There are no files"}, Dialogs)
                Assert.False(f.Loadpanel.Visible)
            End Sub)
    End Sub
End Class

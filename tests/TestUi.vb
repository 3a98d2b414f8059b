Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on a UI thread of its own in a Swedish (comma) culture, with no stored settings
''' and an empty program folder. The tests work in a folder of their own that holds
''' C:/Pneumatic_use_of_air, where MONO_IOMAP=all puts the program's C:\Pneumatic_use_of_air, and
''' the settings that Mono keeps in ~/.mono/registry.
''' </summary>
Friend Module TestUi

    Public ReadOnly WorkFolder As String = Path.Combine(Directory.GetCurrentDirectory(), "work")
    Public ReadOnly ProgramFolder As String = Path.Combine(WorkFolder, "C:", "Pneumatic_use_of_air")
    ''' <summary>The texts of the dialogs that Answer closed, in turn.</summary>
    Public Dialogs As List(Of String)

    Sub Run(body As Action(Of Form_main))
        Dim failure As Exception = Nothing
        Dim ui As New Thread(
            Sub()
                Try
                    Thread.CurrentThread.CurrentCulture = New CultureInfo("sv-SE")
                    GetType(Object).Assembly.GetType("Microsoft.Win32.KeyHandler").GetField("user_store", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, Path.Combine(WorkFolder, "registry"))
                    Try
                        DeleteSetting("SeldelioPneumatic")
                    Catch ex As ArgumentException
                    End Try
                    If Directory.Exists(ProgramFolder) Then Directory.Delete(ProgramFolder, True)
                    Directory.CreateDirectory(ProgramFolder)
                    Directory.SetCurrentDirectory(WorkFolder)
                    body(Open())
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        ui.Start()
        ui.Join()
        ' Mono's libgdiplus is not safe when the finalizer frees fonts beside a UI thread, or all at once
        ' when the domain closes (xunit.runner.json keeps the tests in the default domain).
        GC.Collect()
        GC.WaitForPendingFinalizers()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Starts a new main window the way the program shows it.</summary>
    Function Open() As Form_main
        Dim f As New Form_main()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Types into a box and leaves it, so that its Validating runs.</summary>
    Sub Enter(f As Form_main, box As TextBox, text As String)
        box.Select()
        box.Text = text
        f.TrackBar1.Select()
    End Sub

    ''' <summary>Moves the efficiency track bar as the user does, raising its Scroll event.</summary>
    Sub Slide(f As Form_main, value As Integer)
        f.TrackBar1.Value = value
        GetType(TrackBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.TrackBar1, {EventArgs.Empty})
    End Sub

    ''' <summary>The thirteen inputs in the order the program saves them.</summary>
    Function Inputs(f As Form_main) As String()
        Return {f.NOCBox.Text, f.Cylinderlengthbox.Text, f.Cylinderborebox.Text, f.Roddiameterbox.Text, f.Systempressurebox.Text,
                f.Tubediameterbox.Text, f.Tubelengthbox.Text, f.CylinderSpeedBox.Text, f.Strokesperminutebox.Text,
                f.Hoursperdaybox.Text, f.Workingdaysperyearbox.Text, f.Costperm3box.Text, f.kwperm3box.Text}
    End Function

    ''' <summary>A result box's text with the culture's group separator read as a plain space.</summary>
    Function Result(box As TextBox) As String
        Return box.Text.Replace(ChrW(160), " ")
    End Function

    Function Showing(Of T As Form)() As Boolean
        Return Application.OpenForms.OfType(Of T)().Any(Function(w) w.Visible)
    End Function

    ''' <summary>
    ''' Answers the next modal dialogs in turn from a timer on the UI thread: an InputBox gets its
    ''' reply, a MessageBox is closed (its reply is not used). Each dialog's text goes to Dialogs.
    ''' </summary>
    Sub Answer(ParamArray replies() As String)
        Dialogs = New List(Of String)
        Dim last As Form = Nothing
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(w) w.Modal AndAlso w IsNot last)
                If dialog Is Nothing Then Exit Sub
                last = dialog
                Dim box = dialog.Controls.OfType(Of TextBox)().FirstOrDefault()
                If box Is Nothing Then
                    Dialogs.Add(CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)))
                Else
                    Dialogs.Add(dialog.Controls.OfType(Of Label)().First().Text)
                    box.Text = replies(Dialogs.Count - 1)
                End If
                dialog.DialogResult = DialogResult.OK
                If Dialogs.Count = replies.Length Then timer.Dispose()
            End Sub
        timer.Start()
    End Sub

    ''' <summary>Lets the UI thread run until the condition holds, for work that ends after an Await.</summary>
    Sub WaitUntil(condition As Func(Of Boolean))
        Dim until = DateTime.Now.AddSeconds(5)
        While Not condition() AndAlso DateTime.Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub
End Module

Imports System.Drawing.Printing

''' <summary>
''' The printer jobs of both programs, on the CUPS queues that stubs/printers.sh sets up:
''' Office-Printer (the default) and Label-Printer.
''' </summary>
Public Class PrinterTests

    ''' <summary>
    ''' dup, dup2 and close come from the C library so that ClickCapturingOutput can point file
    ''' descriptors 1 and 2 somewhere else. Child processes inherit these descriptors, so their
    ''' output is caught as well.
    ''' </summary>
    Private Declare Function dup Lib "libc" (ByVal fd As Integer) As Integer
    Private Declare Function dup2 Lib "libc" (ByVal oldfd As Integer, ByVal newfd As Integer) As Integer
    Private Declare Function close Lib "libc" (ByVal fd As Integer) As Integer

    ''' <summary>
    ''' Lists the papers that System.Drawing.Printing reports for the named printer, in its
    ''' enumeration order, as the expected value for the form's paper list.
    ''' </summary>
    Private Shared Function PaperNames(ByVal Printer As String) As List(Of String)
        Dim Settings As New PrinterSettings()
        Settings.PrinterName = Printer
        Dim Names As New List(Of String)
        For Each Size As PaperSize In Settings.PaperSizes
            Names.Add(Size.PaperName)
        Next
        Return Names
    End Function

    ''' <summary>
    ''' Reads a combo box's entries in display order as strings, so they can be compared with name
    ''' lists.
    ''' </summary>
    Private Shared Function Items(ByVal Box As ComboBox) As List(Of String)
        Dim Names As New List(Of String)
        For Each Item As Object In Box.Items
            Names.Add(CStr(Item))
        Next
        Return Names
    End Function

    ''' <summary>
    ''' Standard output is read to the end before WaitForExit, so a full pipe cannot stall the
    ''' child. Standard error is not redirected and is not part of the result.
    ''' </summary>
    Private Shared Function Run(ByVal Command As String, ByVal Arguments As String) As String
        Dim Start As New ProcessStartInfo(Command, Arguments)
        Start.UseShellExecute = False
        Start.RedirectStandardOutput = True
        Using Process As Process = Process.Start(Start)
            Dim Output As String = Process.StandardOutput.ReadToEnd()
            Process.WaitForExit()
            Return Output
        End Using
    End Function

    ''' <summary>
    ''' Every test runs once for each program number given to FormDriver.Open.
    ''' </summary>
    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub PrintersAndTheDefaultsPapersAreListedAtLoad(ByVal Program As Integer)
        ' The expected papers come from the default queue and are read before the form exists.
        Dim Expected As List(Of String) = PaperNames("Office-Printer")
        Dim Form As Object = FormDriver.Open(Program)
        Try
            ' The names are sorted first, so only the set of queues is checked, not the order the
            ' form lists them in.
            Assert.Equal({"Label-Printer", "Office-Printer"}, Items(Form.cboPriSet).OrderBy(Function(Name) Name))
            Assert.Equal("Office-Printer", Form.cboPriSet.Text)
            Assert.Equal(Expected, Items(Form.PaperList))
            Assert.Equal(Expected(0), Form.PaperList.Text)
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub ChoosingAnotherPrinterListsItsPapers(ByVal Program As Integer)
        Dim Form As Object = FormDriver.Open(Program)
        Try
            Form.cboPriSet.SelectedItem = "Label-Printer"
            ' The paper list is read only after FormDriver.Pump, so whatever the form does on the
            ' selection change has already run.
            FormDriver.Pump()
            Assert.Contains("Address", Items(Form.PaperList))
            ' Finding Address but not US Letter shows the list was replaced with the label queue's
            ' papers, not added to.
            Assert.DoesNotContain("US Letter", Items(Form.PaperList))
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    ''' <summary>
    ''' Clicks the button and returns what the program and its children wrote meanwhile to
    ''' standard output and standard error.
    ''' </summary>
    Private Shared Function ClickCapturingOutput(ByVal Button As Button) As String
        Dim Captured As String = IO.Path.GetTempFileName()
        Try
            Using Capture As New IO.FileStream(Captured, IO.FileMode.Create)
                ' The raw handle is used as a descriptor number, which holds where SafeFileHandle
                ' wraps a file descriptor.
                Dim Handle As Integer = Capture.SafeFileHandle.DangerousGetHandle().ToInt32()
                ' Copies of the current stdout and stderr are kept so they can be put back
                ' afterwards.
                Dim Saved() As Integer = {dup(1), dup(2)}
                ' Both descriptors point at the same file, so the two streams interleave in one
                ' text.
                dup2(Handle, 1)
                dup2(Handle, 2)
                Try
                    FormDriver.Click(Button)
                Finally
                    ' Restoring happens in Finally, so a click that throws still returns output to
                    ' its old place. The saved copies are closed only after they have been
                    ' restored.
                    dup2(Saved(0), 1)
                    dup2(Saved(1), 2)
                    close(Saved(0))
                    close(Saved(1))
                End Try
            End Using
            ' The file is read after Using has closed the stream.
            Return IO.File.ReadAllText(Captured)
        Finally
            IO.File.Delete(Captured)
        End Try
    End Function

    ''' <summary>
    ''' The properties of the chosen printer, as the shell stand-in writes them to standard output.
    ''' A name that is no printer, or no name, reaches the shell exactly as typed, and the program
    ''' goes on.
    ''' </summary>
    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub PrinterPropertyShowsTheChosenPrintersOptions(ByVal Program As Integer)
        Dim Form As Object = FormDriver.Open(Program)
        Try
            Form.cboPriSet.SelectedItem = "Label-Printer"
            ' Output for a real queue is recognised by the cupsDarkness option name.
            Assert.Contains("cupsDarkness", ClickCapturingOutput(Form.cmdPriProperty))
            ' The name is typed rather than selected, so the message must carry the typed text.
            ' The empty case leaves nothing between "for" and the colon.
            Form.cboPriSet.Text = "ABCDEFGH"
            Assert.Contains("Unable to get PPD file for ABCDEFGH: ", ClickCapturingOutput(Form.cmdPriProperty))
            Form.cboPriSet.Text = ""
            Assert.Contains("Unable to get PPD file for : ", ClickCapturingOutput(Form.cmdPriProperty))
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    ''' <summary>
    ''' Option 0 writes the chosen printer into the control and switches to read; option 1 only
    ''' reads it back.
    ''' </summary>
    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub PrinterDeviceNameIsWrittenThenRead(ByVal Program As Integer)
        Dim Form As Object = FormDriver.Open(Program)
        Try
            Form.cboPriSet.SelectedItem = "Label-Printer"
            ' Option 0 means write.
            Form.OpPrinterDeviceName(0).Checked = True
            FormDriver.Click(Form.cmdPrinterDeviceName)
            Assert.Equal("Label-Printer", Form.PCCAx1.PrinterDeviceName)
            Assert.Equal("Label-Printer", Form.LbPrinterDeviceName.Text)
            Assert.True(Form.OpPrinterDeviceName(1).Checked)

            Form.cboPriSet.SelectedItem = "Office-Printer"
            ' The label is cleared so the read visibly refills it. Option 1 is now checked, so
            ' Label-Printer comes back even though Office-Printer is selected.
            Form.LbPrinterDeviceName.Text = ""
            FormDriver.Click(Form.cmdPrinterDeviceName)
            Assert.Equal("Label-Printer", Form.LbPrinterDeviceName.Text)
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub PrintJobClearCancelsTheQueuedJobs(ByVal Program As Integer)
        ' A job is queued and confirmed first, so the later empty lpstat proves the clear removed
        ' it.
        Run("lp", "-d Label-Printer /etc/hostname")
        Assert.Contains("Label-Printer", Run("lpstat", "-o Label-Printer"))
        Dim Form As Object = FormDriver.Open(Program)
        Try
            ' No device name has been written yet, so 100 and PARAM ERR are expected.
            FormDriver.Click(Form.PrintJobClear)
            Assert.Equal({"100", "PARAM ERR"}, FormDriver.Result(Form))

            Form.cboPriSet.SelectedItem = "Label-Printer"
            Form.OpPrinterDeviceName(0).Checked = True
            FormDriver.Click(Form.cmdPrinterDeviceName)
            FormDriver.Click(Form.PrintJobClear)
            Assert.Equal({"0", "OK"}, FormDriver.Result(Form))
            Assert.Equal("", Run("lpstat", "-o Label-Printer"))

            Form.cboPriSet.Text = "No-Such-Printer"
            ' Option 0 is checked again, because the earlier write switched the form to option 1.
            Form.OpPrinterDeviceName(0).Checked = True
            FormDriver.Click(Form.cmdPrinterDeviceName)
            FormDriver.Click(Form.PrintJobClear)
            Assert.Equal({"101", "PORT ERR"}, FormDriver.Result(Form))
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub
End Class

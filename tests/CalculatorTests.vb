''' <summary>
''' Drives the calculator's own form as a person does: its buttons, its fields' clicks and the
''' dialogs it opens. Runs under Mono and Xvfb; printing needs the cups-pdf printer (README).
''' </summary>
Public Class CalculatorTests
    Implements IDisposable

    Private ReadOnly form As New WindowsApplication1.frmCalculator

    ''' <summary>
    ''' Each test gets a fresh instance of this class, so every test starts from a newly shown and
    ''' focused form.
    ''' </summary>
    Public Sub New()
        form.Show()
        ' Lets the form handle the messages that Show queues before its window is given focus.
        Pump(300)
        ' SendKeys types into the active window only, and Xvfb has no window manager to make it so.
        Run("xdotool", "windowfocus " & form.Handle.ToInt64())
        ' Gives the focus change time to arrive before any test starts pressing keys.
        Pump(200)
    End Sub

    ''' <summary>
    ''' Called after each test, including the test in which the form has already closed itself
    ''' through its exit button.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' Lets the form handle its messages, SendKeys' among them, for a while.
    Private Shared Sub Pump(ByVal milliseconds As Integer)
        ' Runs at least the given time, in passes of about 10 ms each; Pump(150), for example,
        ' makes roughly fifteen passes of DoEvents.
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ' Runs another program while the form answers its messages, the clipboard's among them.
    Private Shared Function Run(ByVal program As String, ByVal arguments As String) As String
        ' Output can only be redirected when UseShellExecute is False.
        Dim started As Process = Process.Start(New ProcessStartInfo(program, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Reading starts before the wait, so a program that writes a lot cannot stall on a full
        ' pipe while this method waits for it to exit.
        Dim output As Threading.Tasks.Task(Of String) = started.StandardOutput.ReadToEndAsync()
        ' Pumping instead of calling WaitForExit keeps the form answering requests, such as xclip
        ' asking for the clipboard, while the program runs.
        Do Until started.HasExited
            Pump(50)
        Loop
        ' The read ends once the program has exited and closed its output, so Result has the whole
        ' text.
        Return output.Result
    End Function

    ''' <summary>
    ''' Calls Control's protected On method of that name by reflection, so the form's handlers run
    ''' as if the control had raised the event itself. The name must be a non-public instance method
    ''' that takes one argument.
    ''' </summary>
    Private Shared Sub Raise(ByVal target As Control, ByVal name As String, ByVal args As EventArgs)
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {args})
    End Sub

    ' A mouse click on a field raises Click, then MouseClick.
    Private Shared Sub ClickField(ByVal field As Control)
        Raise(field, "OnClick", EventArgs.Empty)
        ' Left button, one click, at point (1, 1), no wheel movement.
        Raise(field, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        Pump(100)
    End Sub

    ' A mouse click on a key focuses it, then clicks it.
    Private Shared Sub Press(ByVal ParamArray keys() As Button)
        For Each key As Button In keys
            ' A real click moves focus to the key before Click is raised, and this keeps that
            ' order.
            key.Focus()
            key.PerformClick()
            ' Gives the keystrokes the key sends time to reach the field before the next key.
            Pump(150)
        Next
    End Sub

    ''' <summary>
    ''' Searches depth first through nested containers and returns the first button whose Text
    ''' equals the caption exactly, or Nothing.
    ''' </summary>
    Private Shared Function FindButton(ByVal parent As Control, ByVal caption As String) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Text = caption Then Return child
            Dim found As Button = FindButton(child, caption)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    ' Runs the action and answers the dialog it opens with the button of that caption. Returns the
    ' text that the dialog holds.
    Private Function Answering(ByVal caption As String, ByVal action As Action) As String
        Dim seen As String = Nothing
        ' The timer ticks on the UI thread. While action is blocked inside a modal dialog, the
        ' ticks arrive through that dialog's message loop, once a second, until a dialog is found.
        Dim timer As New Timer With {.Interval = 1000}
        AddHandler timer.Tick, Sub()
                                   ' Takes the last open form other than the calculator. When
                                   ' there is none yet, the timer keeps running and tries again on
                                   ' the next tick.
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f IsNot form)
                                   If dialog Is Nothing Then Return
                                   timer.Stop()
                                   ' Joins every non-public instance String field that reflection
                                   ' finds on the dialog's type, with spaces between them. Callers
                                   ' search this text with Contains.
                                   seen = String.Join(" ", dialog.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance).Where(Function(f) f.FieldType Is GetType(String)).Select(Function(f) f.GetValue(dialog)))
                                   ' Clicking the button closes the dialog, which lets action
                                   ' return.
                                   FindButton(dialog, caption).PerformClick()
                               End Sub
        timer.Start()
        action()
        ' If action opened no dialog, seen stays Nothing.
        timer.Dispose()
        Pump(100)
        Return seen
    End Function

    ''' <summary>
    ''' These entries are shared by several tests. With every other control at its default, step 3
    ''' gives a DVI of 726 and a value of 10890.
    ''' </summary>
    Private Sub EnterExample()
        form.txtNumber.Text = "A-123"
        form.txtName.Text = "Joe"
        form.txtUrl.Text = "example"
        form.ComboBox1.Text = "com"
    End Sub

    <Fact>
    Public Sub Step3ScoresTheEntries()
        EnterExample()
        form.ToolStripButton3.PerformClick()

        Assert.True(form.Panel8.Visible)
        Assert.Equal("Total Score DVI (Domain Value Index) = 726", form.lblDVI.Text)
        ' 726 × 15 = 10890, because the .com rate is 1.
        Assert.Equal(".com Estimated Value $10890", form.lblValue.Text)
    End Sub

    <Fact>
    Public Sub CalculateScoresTheOtherChoices()
        ' A two-character name, which gives the first term of 196 in the sum below.
        form.txtUrl.Text = "ab"
        form.NumericWordCount.Value = 1
        form.NumericApplicability.Value = 10
        form.NumericPopulation.Value = 20
        form.NumericSpelling.Value = 30
        form.RadioButton13.Checked = True
        form.RadioButton1.Checked = True
        form.ComboBox1.Text = "com"
        form.btnCalculate.PerformClick()

        ' 196 + 180 + 200 + 20 + 40 + 60 + 50 + 50
        Assert.Equal("796", form.txtDVI.Text)
        ' 796 × 15 × 1 = 11940 at the .com rate.
        Assert.Equal("11940", form.txtValue.Text)
    End Sub

    <Fact>
    Public Sub EachIndustryAndExtensionHasItsRate()
        form.txtUrl.Text = "example"
        ' Each industry option paired with the industry score that step 3 should show for it.
        Dim industries As New Dictionary(Of RadioButton, String) From {{form.optBusiness, "200"}, {form.optGeneral, "90"}, {form.optAdult, "170"}, {form.optPersonal, "100"}, {form.optHobby, "110"}, {form.optNews, "160"}, {form.optEntertainment, "180"}, {form.optScience, "150"}, {form.optTravel, "190"}, {form.optSports, "140"}, {form.optAffiliate, "130"}, {form.optPortal, "120"}}
        For Each industry In industries
            industry.Key.Checked = True
            form.ToolStripButton3.PerformClick()
            Assert.Equal(industry.Value, form.txtIndustryScore.Text)
        Next

        form.optBusiness.Checked = True
        ' The value is DVI × 15 × rate. For net that is 726 × 15 × 0.9 = 9801.
        Dim rates As New Dictionary(Of String, Double) From {{"com", 1}, {"net", 0.9}, {"info", 0.6}, {"org", 0.8}, {"biz", 0.7}, {"name", 0.5}, {"mobi", 0.9}}
        For Each extension In rates
            form.ComboBox1.Text = extension.Key
            form.ToolStripButton3.PerformClick()
            ' Val reads the number at the front of the text, and the comparison holds to 6 decimal
            ' places.
            Assert.Equal(726 * 15 * extension.Value, Val(form.txtValue.Text), 6)
        Next
    End Sub

    <Fact>
    Public Sub OnScreenKeysTypeIntoTheClickedField()
        form.Button44.PerformClick()
        ClickField(form.txtNumber)
        ' These keys must produce "A-123" in the clicked field, and the status label must follow
        ' what the field holds.
        Press(form.btnA, form.btnPlus, form.btn1, form.btn22, form.btn3)
        Assert.Equal("A-123", form.txtNumber.Text)
        Assert.Equal("Appraisal Number: A-123", form.ToolStripStatusLabel1.Text)

        ClickField(form.txtName)
        ' The expected text shows that after btnShift1 the letters stay lower case, while after
        ' btnShift2 the K comes out upper case.
        Press(form.btnShift1, form.btnJ, form.btnO, form.btnE, form.btnSpace, form.btnShift2, form.btnK)
        Assert.Equal("joe K", form.txtName.Text)

        ClickField(form.txtComments)
        Press(form.btnN, form.btnComma, form.btnDecimal, form.btnSemi, form.btnSlash, form.btn0, form.btn99)
        Assert.Equal("N,.;/09", form.txtComments.Text)

        ClickField(form.txtUrl)
        Press(form.btnX, form.btnY)
        ' Clicking the combo box moves typing away from the URL field, and the floating field must
        ' then be hidden.
        ClickField(form.ComboBox1)
        Assert.False(form.txtFloating.Visible)
        form.ToolStripButton3.PerformClick()
        Assert.Equal("XY", form.txtUrl.Text)
        ' For a two-letter name the character score is 196, the same as the first term of the sum
        ' in the test above.
        Assert.Equal("196", form.txtCharacterCount.Text)
    End Sub

    <Fact>
    Public Sub KeysBeforeAnyFieldDoNoHarm()
        Dim spaces As Integer = 0
        ' This handler is added after the form's own, so it counts each Click the space key
        ' raises.
        AddHandler form.btnSpace.Click, Sub() spaces += 1
        Press(form.btnSpace, form.btnA)
        ' A longer wait, so that any keystrokes still pending arrive before the checks.
        Pump(500)

        Assert.Equal(1, spaces)
        Assert.Equal("", form.txtNumber.Text)
        ' With no field clicked, nothing is typed and the status keeps its dash.
        Assert.Equal("Appraisal Number: -", form.ToolStripStatusLabel1.Text)
    End Sub

    <Fact>
    Public Sub PrintOkPrintsTheAppraisalAndCancelPrintsNothing()
        Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Files written after this moment are taken as the new print job's output.
        Dim start As Date = Date.Now
        ' A snapshot of every job that lpstat lists, to tell whether printing added one.
        Dim jobs As String = Run("lpstat", "-W all -o")
        EnterExample()
        form.ToolStripButton3.PerformClick()

        Answering("Cancel", AddressOf form.btnPrint.PerformClick)
        ' Cancel must leave the job list exactly as it was.
        Assert.Equal(jobs, Run("lpstat", "-W all -o"))
        form.ToolStripButton4.PerformClick()
        Answering("OK", AddressOf form.btnPrint2.PerformClick)
        Assert.NotEqual(jobs, Run("lpstat", "-W all -o"))

        ' cups-pdf writes the job as a PDF into ~/PDF.
        Dim printed As String = Nothing
        ' Polls for up to 30 seconds for a file in the folder written after the start time.
        Do While printed Is Nothing AndAlso Date.Now < start.AddSeconds(30)
            Pump(200)
            If Directory.Exists(folder) Then printed = Directory.GetFiles(folder).FirstOrDefault(Function(f) File.GetLastWriteTime(f) > start)
        Loop
        ' Gives cups-pdf time to finish writing the file it has started.
        Threading.Thread.Sleep(1000)
        ' The path is quoted in case it has spaces, and "-" sends the text to standard output,
        ' which Run returns.
        Dim text As String = Run("pdftotext", """" & printed & """ -")
        Assert.Contains("Domain Value Index (DVI) for: www.example.com", text)
        Assert.Contains("Appraisal Number: A-123", text)
        Assert.Contains("Appraiser's Name: Joe", text)
        Assert.Contains("Domain DVI Value: 726", text)
        Assert.Contains("Domain Estimated Value: $10890", text)
    End Sub

    <Fact>
    Public Sub SaveThenLoadPutsEveryEntryBack()
        ' A fresh GUID name, so the file cannot already exist when the Cancel check runs.
        Dim saved As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".txt")
        EnterExample()
        form.txtComments.Text = "short: and clear"
        form.ComboBox1.Text = "org"
        form.optHobby.Checked = True
        form.NumericSpelling.Value = 10
        form.NumericApplicability.Value = 20
        form.NumericWordCount.Value = 2
        form.NumericPopulation.Value = 40
        form.RadioButton13.Checked = True
        form.ToolStripButton3.PerformClick()
        ' Kept so the scores can be compared after loading.
        Dim result As String = form.lblDVI.Text & form.lblValue.Text

        ' The dialog opens on this path, so answering Save writes exactly this file.
        form.SaveFileDialog1.FileName = saved
        form.ToolStripButton4.PerformClick()
        Answering("Cancel", AddressOf form.btnSave2.PerformClick)
        Assert.False(File.Exists(saved))
        Answering("Save", AddressOf form.btnSave.PerformClick)
        Dim lines() As String = File.ReadAllLines(saved)
        Assert.Contains("Industry: Hobby", lines)
        ' The file holds one "Label: value" line per entry.
        Assert.Contains("Domain DVI Value: " & form.txtDVI.Text, lines)

        ' Every entry is changed from its saved value, so each check after loading proves the file
        ' put it back.
        form.txtNumber.Text = "B-9"
        form.txtName.Text = "Ann"
        form.txtUrl.Text = "other"
        form.ComboBox1.Text = "net"
        form.txtComments.Text = ""
        form.optGeneral.Checked = True
        form.NumericSpelling.Value = 90
        form.NumericApplicability.Value = 90
        form.NumericWordCount.Value = 9
        form.NumericPopulation.Value = 90
        form.RadioAbbreviations.Checked = True
        form.RadioButton1.Checked = True
        form.OpenFileDialog1.FileName = saved
        ' Cancelling the open dialog must leave the changed entries as they are.
        Answering("Cancel", AddressOf form.btnLoad.PerformClick)
        Assert.Equal("other", form.txtUrl.Text)
        Answering("Open", AddressOf form.btnLoad.PerformClick)

        Assert.Equal("A-123", form.txtNumber.Text)
        Assert.Equal("Joe", form.txtName.Text)
        Assert.Equal("example", form.txtUrl.Text)
        Assert.Equal("org", form.ComboBox1.Text)
        Assert.Equal("short: and clear", form.txtComments.Text)
        Assert.True(form.optHobby.Checked)
        Assert.False(form.optGeneral.Checked)
        Assert.Equal({10D, 20D, 2D, 40D}, {form.NumericSpelling.Value, form.NumericApplicability.Value, form.NumericWordCount.Value, form.NumericPopulation.Value})
        Assert.True(form.RadioButton13.Checked)
        Assert.True(form.RadioHyphenations.Checked)
        form.ToolStripButton3.PerformClick()
        ' Scoring the loaded entries again must reproduce both labels exactly.
        Assert.Equal(result, form.lblDVI.Text & form.lblValue.Text)
        File.Delete(saved)
    End Sub

    <Fact>
    Public Sub ExportPutsTheResultOnTheClipboard()
        EnterExample()
        form.ToolStripButton3.PerformClick()
        form.ToolStripButton4.PerformClick()
        form.btnExport2.PerformClick()

        ' This only succeeds because Run keeps pumping, which lets the form answer xclip's request
        ' for the clipboard contents.
        Dim text As String = Run("xclip", "-o -selection clipboard")
        Assert.Contains("www.example.com", text)
        Assert.Contains("Domain DVI Value: 726", text)
        Assert.Contains("Domain Estimated Value: $10890", text)
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgram()
        form.btnExit.PerformClick()
        ' The exit button must leave the form disposed, not just hidden.
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub EachQuestionMarkExplainsItsEntry()
        ' Each question-mark picture paired with text that the dialog it opens must contain.
        Dim helps As New Dictionary(Of PictureBox, String) From {{form.PictureBox1, "Spelling:"}, {form.PictureBox2, "Applicability:"}, {form.PictureBox3, "Each word costs 20 points from 200"}, {form.PictureBox4, "Population:"}, {form.PictureBox5, "DVI (Domain Value Index):"}, {form.PictureBox6, "Estimated Value: the DVI times $15"}, {form.PictureBox7, "Save Results:"}, {form.PictureBox8, "Print Results:"}, {form.PictureBox9, "Export to Clipboard:"}}
        For Each help In helps
            ' Raises the picture's Click, answers the dialog with OK and returns the dialog's
            ' text.
            Dim text As String = Answering("OK", Sub() Raise(help.Key, "OnClick", EventArgs.Empty))
            Assert.Contains(help.Value, text)
        Next
    End Sub

End Class

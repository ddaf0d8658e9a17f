''' <summary>
''' Drives each desk form through its combo boxes and buttons and checks what a click opens. Each
''' check sets the boxes' Text directly, then uses Press to read back the address WorkBench was sent
''' to, a message box's text, or a dialog's class. An expected string is the opened form's class
''' name, then a space, then the address or message. Combo values carry over between presses within
''' one test, so later steps rely on earlier settings. Start runs the whole application to check
''' which form comes up first.
''' </summary>
Public Class FormTests

    ''' <summary>
    ''' Prefix shared by the spreadsheet addresses; the attendance form is under a forms path, so
    ''' its address is written out whole.
    ''' </summary>
    Private Const Sheets As String = "https://docs.google.com/spreadsheets/d/"

    ' One year and record pair opens its address in WorkBench; an empty record shows the message.
    Private Sub CheckDocumentation(year As ComboBox, record As ComboBox, go As Button, chosenYear As String, chosenRecord As String, address As String)
        year.Text = chosenYear
        record.Text = chosenRecord
        Assert.Equal("WorkBench " & address, Press(go))
        ' Only the record is cleared and the year stays chosen, so the message shows that an empty
        ' record alone is refused.
        record.Text = ""
        Assert.Equal("MessageBoxForm Please Select Documentation Or Year", Press(go))
    End Sub

    ' One page opens in WorkBench, the two forms open as their own dialogs, and no choice shows the message.
    Private Sub CheckUpdates(choice As ComboBox, go As Button, page As String, address As String)
        choice.Text = page
        Assert.Equal("WorkBench " & address, Press(go))
        ' Opening a dialog sends WorkBench nowhere and shows no message, so Press has nothing to
        ' append and trims down to the bare class name.
        choice.Text = "Leave Form"
        Assert.Equal("leaveform", Press(go))
        choice.Text = "Gate Pass Application"
        Assert.Equal("gatepass", Press(go))
        choice.Text = ""
        Assert.Equal("MessageBoxForm Please Select choice", Press(go))
    End Sub

    <Fact>
    Sub MainMenuDocumentationOpensADivisionsRecord()
        Dim form = My.Forms.MainMenuForm
        CheckDocumentation(form.ComboBox1, form.ComboBox2, form.Button1, "DIVISION B", "Complete Record (PDF)", Sheets & "DIVISION_B_SHEET_ID/pub?gid=1701023174&single=true&output=pdf")
    End Sub

    <Fact>
    Sub ComputerDocumentationReachesFinalYearThroughTheElseArms()
        Dim form = My.Forms.DepartmentForm
        CheckDocumentation(form.ComboBox1, form.ComboBox2, form.Button1, "Final Year", "Subjectwise Record", Sheets & "FINAL_YEAR_SHEET_ID/pubhtml?gid=876156667&single=true")
    End Sub

    <Fact>
    Sub ElectricalDocumentationOpensAYearsRecord()
        Dim form = My.Forms.ElectricalDepartmentForm
        CheckDocumentation(form.ComboBox1, form.ComboBox2, form.Button16, "Third Year", "Complete Record (PDF)", Sheets & "THIRD_YEAR_SHEET_ID/pub?gid=1471818224&single=true&output=pdf")
    End Sub

    <Fact>
    Sub EtcDocumentationOpensTheAttendanceFormAndTheSubjectwiseTab()
        Dim form = My.Forms.EtcDepartmentForm
        CheckDocumentation(form.ComboBox1, form.ComboBox2, form.Button1, "Second Year", "Fill Attendance", "https://docs.google.com/forms/d/SECOND_YEAR_FORM_ID/viewform")
        ' ComboBox1 still holds Second Year from the check above, which left ComboBox2 empty, so
        ' only the record has to be set again.
        form.ComboBox2.Text = "Subjectwise Record"
        Assert.Equal("WorkBench " & Sheets & "SECOND_YEAR_SHEET_ID/pubhtml?gid=1202433353&single=true", Press(form.Button1))
    End Sub

    <Fact>
    Sub MechanicalDocumentationOpensAYearsRecord()
        Dim form = My.Forms.MechanicalDepartmentForm
        CheckDocumentation(form.ComboBox1, form.ComboBox2, form.Button1, "Final Year", "Subjectwise Record (PDF)", Sheets & "FINAL_YEAR_SHEET_ID/pub?gid=1813601703&single=true&output=pdf")
    End Sub

    <Fact>
    Sub CivilDocumentationOpensAYearsRecord()
        Dim form = My.Forms.civil
        CheckDocumentation(form.ComboBox1, form.ComboBox2, form.Button1, "Third Year", "Subjectwise Record", Sheets & "THIRD_YEAR_SHEET_ID/pubhtml?gid=387154043&single=true")
    End Sub

    <Fact>
    Sub MainMenuUpdates()
        Dim form = My.Forms.MainMenuForm
        CheckUpdates(form.ComboBox3, form.Button2, "Notification", "www.college-notices.example")
    End Sub

    <Fact>
    Sub ComputerUpdates()
        Dim form = My.Forms.DepartmentForm
        CheckUpdates(form.ComboBox3, form.Button2, "E-mail", "www.gmail.com")
    End Sub

    <Fact>
    Sub ElectricalUpdates()
        Dim form = My.Forms.ElectricalDepartmentForm
        CheckUpdates(form.ComboBox3, form.Button15, "Breaking News", "https://news.google.co.in/")
    End Sub

    <Fact>
    Sub EtcUpdates()
        Dim form = My.Forms.EtcDepartmentForm
        CheckUpdates(form.ComboBox3, form.Button2, "Live Cricket", "http://www.cricbuzz.com/cricket-match/live-scores")
    End Sub

    <Fact>
    Sub MechanicalUpdates()
        Dim form = My.Forms.MechanicalDepartmentForm
        CheckUpdates(form.ComboBox3, form.Button2, "Breaking News", "https://news.google.co.in/")
    End Sub

    <Fact>
    Sub CivilUpdates()
        Dim form = My.Forms.civil
        CheckUpdates(form.ComboBox3, form.Button2, "Notification", "www.college-notices.example")
    End Sub

    <Fact>
    Sub PrincipalCheckReportOpensADepartmentsRecord()
        Dim form = My.Forms.principal
        form.ComboBox5.Text = "E&TC"
        form.ComboBox1.Text = "Final Year"
        form.ComboBox2.Text = "Complete Record (PDF)"
        Assert.Equal("WorkBench " & Sheets & "ETC_FINAL_YEAR_SHEET_ID/pub?gid=2121868966&single=true&output=pdf", Press(form.Button1))
        ' ComboBox2 keeps Complete Record (PDF) from before; a division given where a year belongs
        ' is expected to get the verify message.
        form.ComboBox5.Text = "CIVIL"
        form.ComboBox1.Text = "Division A"
        Assert.Equal("MessageBoxForm Please verify information once again", Press(form.Button1))
    End Sub

    <Fact>
    Sub PrincipalNoticeBoard()
        ' The notice board button reads no choices, so the default instance is pressed as it
        ' stands.
        Assert.Equal("WorkBench http://www.noticeboard.example", Press(My.Forms.principal.Button2))
    End Sub

    <Fact>
    Sub PrincipalClockShowsTheTimeOfDay()
        ' A new instance, not the shared default one, is shown so that this test alone shows and
        ' closes it.
        Dim form As New principal()
        form.Show()
        ' Label5 reads TIME until the form's clock first writes to it, so messages are pumped for
        ' up to five seconds while waiting.
        Dim until = Now.AddSeconds(5)
        While form.Label5.Text = "TIME" AndAlso Now < until
            Application.DoEvents()
        End While
        ' The shown time may not be ahead of now and may lag by at most two seconds; for example,
        ' a label of 10:00:01 read at 10:00:02 gives 1.
        Assert.InRange((Now.TimeOfDay - Date.Parse(form.Label5.Text).TimeOfDay).TotalSeconds, 0, 2)
        form.Close()
    End Sub

    ' Runs the program's start with these arguments and returns the class of the form that came up.
    Private Function Start(ParamArray args() As String) As String
        Dim shown As Form = Nothing
        Dim closer As EventHandler =
            Sub()
                ' Each idle pass closes the first visible form, which lets Run return without
                ' anyone closing it by hand.
                shown = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible)
                shown?.Close()
            End Sub
        AddHandler Application.Idle, closer
        Try
            ' A new application object is built for each call so that Run can happen twice in one
            ' test; the arguments become its command line.
            Call New My.MyApplication().Run(args)
        Finally
            RemoveHandler Application.Idle, closer
        End Try
        Return shown?.GetType().Name
    End Function

    <Fact>
    Sub StartOpensTheMenuOrTheNamedDesk()
        ' With no arguments the main menu comes up; the argument principal brings up that desk
        ' instead.
        Assert.Equal("MainMenuForm", Start())
        Assert.Equal("principal", Start("principal"))
    End Sub

End Class

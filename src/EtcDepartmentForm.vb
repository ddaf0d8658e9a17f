''' <summary>
''' Lets the user pick a page and shows it in the shared WorkBench dialog. Button1 pairs a year from
''' ComboBox1 with an action from ComboBox2 to choose one of twelve fixed addresses, and Button2
''' maps ComboBox3 to an address or to one of two other forms. Each web choice tells WorkBench's
''' browser to navigate and then shows WorkBench modally, so the page starts loading before the
''' dialog opens and the click handler waits until the dialog closes. A choice is matched only when
''' the combo text equals one of the listed strings; anything else gets a prompt.
''' </summary>
Public Class EtcDepartmentForm

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' Both combo boxes must match for a branch to run. The year picks the spreadsheet, and the
        ' action picks the form, view and tab, so three years by four actions give twelve
        ' branches.
        If ComboBox1.Text = "Second Year" And ComboBox2.Text = "Fill Attendance" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/forms/d/SECOND_YEAR_FORM_ID/viewform")
            ' WorkBench is used as its default instance, so every branch drives the same dialog
            ' and browser. ShowDialog blocks here until the user closes it.
            WorkBench.ShowDialog()

        ElseIf ComboBox1.Text = "Second Year" And ComboBox2.Text = "Subjectwise Record" Then
            ' The HTML view and the PDF of the subjectwise record use the same gid. For example,
            ' Second Year with Subjectwise Record (PDF) gives this tab as a PDF, while Complete
            ' Record (PDF) points at a different gid.
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/SECOND_YEAR_SHEET_ID/pubhtml?gid=1202433353&single=true")
            WorkBench.ShowDialog()

        ElseIf ComboBox1.Text = "Second Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/SECOND_YEAR_SHEET_ID/pub?gid=1202433353&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox1.Text = "Second Year" And ComboBox2.Text = "Complete Record (PDF)" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/SECOND_YEAR_SHEET_ID/pub?gid=737868575&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox1.Text = "Third Year" And ComboBox2.Text = "Fill Attendance" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/forms/d/THIRD_YEAR_FORM_ID/viewform")
            WorkBench.ShowDialog()

        ElseIf ComboBox1.Text = "Third Year" And ComboBox2.Text = "Subjectwise Record" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/THIRD_YEAR_SHEET_ID/pubhtml?gid=1451842235&single=true")
            WorkBench.ShowDialog()

        ElseIf ComboBox1.Text = "Third Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/THIRD_YEAR_SHEET_ID/pub?gid=1451842235&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox1.Text = "Third Year" And ComboBox2.Text = "Complete Record (PDF)" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/THIRD_YEAR_SHEET_ID/pub?gid=1390164138&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox1.Text = "Final Year" And ComboBox2.Text = "Fill Attendance" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/forms/d/FINAL_YEAR_FORM_ID/viewform")
            WorkBench.ShowDialog()

        ElseIf ComboBox1.Text = "Final Year" And ComboBox2.Text = "Subjectwise Record" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/FINAL_YEAR_SHEET_ID/pubhtml?gid=1838006027&single=true")
            WorkBench.ShowDialog()

        ElseIf ComboBox1.Text = "Final Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/FINAL_YEAR_SHEET_ID/pub?gid=1838006027&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox1.Text = "Final Year" And ComboBox2.Text = "Complete Record (PDF)" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/FINAL_YEAR_SHEET_ID/pub?gid=2121868966&single=true&output=pdf")
            WorkBench.ShowDialog()
        Else
            ' This runs when either box is empty or holds unlisted text, for example a year chosen
            ' with no action.
            MsgBox("Please Select Documentation Or Year")
        End If
    End Sub


    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        If ComboBox3.Text = "Notification" Then
            ' This address and the mail one carry no scheme, unlike the other addresses.
            WorkBench.WebBrowser1.Navigate("www.college-notices.example")
            WorkBench.ShowDialog()

        ElseIf ComboBox3.Text = "E-mail" Then
            WorkBench.WebBrowser1.Navigate("www.gmail.com")
            WorkBench.ShowDialog()

        ElseIf ComboBox3.Text = "Breaking News" Then
            WorkBench.WebBrowser1.Navigate("https://news.google.co.in/")
            WorkBench.ShowDialog()

        ElseIf ComboBox3.Text = "Live Cricket" Then
            WorkBench.WebBrowser1.Navigate("http://www.cricbuzz.com/cricket-match/live-scores")
            WorkBench.ShowDialog()

        ElseIf ComboBox3.Text = "Leave Form" Then
            ' Leave Form and Gate Pass open their own forms modally instead of going through
            ' WorkBench.
            leaveform.ShowDialog()

        ElseIf ComboBox3.Text = "Gate Pass Application" Then
            gatepass.ShowDialog()
        Else
            MsgBox("Please Select choice")

        End If
    End Sub

    ''' <summary>
    ''' The handler is empty, so nothing is set up on load. The combo boxes are read only when a
    ''' button is clicked.
    ''' </summary>
    Private Sub EtcDepartmentForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class

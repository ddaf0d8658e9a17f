''' <summary>
''' Serves as a department menu in which two buttons read combo box text and either point the shared
''' WorkBench form's browser at a matching address and show it modally, or open another form
''' modally. Button2 acts on ComboBox3 alone, while Button1 needs a year from ComboBox1 paired with
''' a document type from ComboBox2. Text that matches no listed choice ends in a message box instead
''' of any navigation.
''' </summary>
Public Class MechanicalDepartmentForm

    Private Sub MechanicalDepartmentForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

  
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Choices are matched as whole strings against the combo box text, so an empty box or
        ' hand-typed text that differs from every option falls through to the prompt at the end.
        If ComboBox3.Text = "Notification" Then
            ' Navigate is called before ShowDialog so the page starts loading in WorkBench's
            ' browser before the modal window opens; the handler then waits here until that window
            ' is closed.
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
            ' These two choices open their own forms directly and leave WorkBench's browser
            ' untouched.
            leaveform.ShowDialog()
        ElseIf ComboBox3.Text = "Gate Pass Application" Then
            gatepass.ShowDialog()
        Else
            MsgBox("Please Select choice")
        End If
    End Sub

  
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Both boxes must match one pair, so picking a year without a document type, or the
        ' reverse, reaches the final message; And evaluates both comparisons every time, which
        ' changes nothing here since they only read text.
        If ComboBox1.Text = "Second Year" And ComboBox2.Text = "Fill Attendance" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/forms/d/SECOND_YEAR_FORM_ID/viewform")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Second Year" And ComboBox2.Text = "Subjectwise Record" Then
            ' Within each year the HTML and PDF subjectwise records use the same sheet and gid,
            ' differing only in the pubhtml versus pub path and the output=pdf parameter, while
            ' the complete record uses a different gid.
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/SECOND_YEAR_SHEET_ID/pubhtml?gid=133326462&single=true")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Second Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/SECOND_YEAR_SHEET_ID/pub?gid=133326462&single=true&output=pdf")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Second Year" And ComboBox2.Text = "Complete Record (PDF)" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/SECOND_YEAR_SHEET_ID/pub?gid=531610147&single=true&output=pdf")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Third Year" And ComboBox2.Text = "Fill Attendance" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/forms/d/THIRD_YEAR_FORM_ID/viewform")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Third Year" And ComboBox2.Text = "Subjectwise Record" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/THIRD_YEAR_SHEET_ID/pubhtml?gid=854232397&single=true")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Third Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/THIRD_YEAR_SHEET_ID/pub?gid=854232397&single=true&output=pdf")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Third Year" And ComboBox2.Text = "Complete Record (PDF)" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/THIRD_YEAR_SHEET_ID/pub?gid=934760029&single=true&output=pdf")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Final Year" And ComboBox2.Text = "Fill Attendance" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/forms/d/FINAL_YEAR_FORM_ID/viewform")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Final Year" And ComboBox2.Text = "Subjectwise Record" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/FINAL_YEAR_SHEET_ID/pubhtml?gid=1813601703&single=true")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Final Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/FINAL_YEAR_SHEET_ID/pub?gid=1813601703&single=true&output=pdf")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Final Year" And ComboBox2.Text = "Complete Record (PDF)" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/FINAL_YEAR_SHEET_ID/pub?gid=443898402&single=true&output=pdf")
            WorkBench.ShowDialog()
        Else
            ' Reached when either combo box is empty or holds text outside the listed year and
            ' document pairs.
            MsgBox("Please Select Documentation Or Year")
        End If
    End Sub

End Class

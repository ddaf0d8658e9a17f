''' <summary>
''' A form whose two buttons turn combo box selections into a page or dialog to open. Button1 must
''' find the year box and the document box in one of twelve exact text pairs, and then loads the
''' matching form or published sheet into WorkBench's browser. Button2 reads only the third box and
''' either loads a site into that same browser or opens the leave or gate pass dialog. Each branch
''' that uses WorkBench calls Navigate before ShowDialog, so the page starts loading before the
''' modal window appears. Text that matches no branch shows a message box and opens nothing.
''' </summary>
Public Class civil

    ''' <summary>
    ''' Each comparison is case-sensitive and exact, so edited or misspelled combo text drops to the
    ''' Else branch. For each year, "Subjectwise Record" and its PDF form point at the same sheet
    ''' tab and differ only in asking for pdf output instead of the html page; "Complete Record
    ''' (PDF)" points at a different tab.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If ComboBox1.Text = "Second Year" And ComboBox2.Text = "Fill Attendance" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/forms/d/SECOND_YEAR_FORM_ID/viewform")
            ' ShowDialog is modal, so this handler resumes only after WorkBench is closed.
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Second Year" And ComboBox2.Text = "Subjectwise Record" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/SECOND_YEAR_SHEET_ID/pubhtml?gid=25092681&single=true")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Second Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then
            ' Example: "Second Year" with "Subjectwise Record (PDF)" fails the first two tests and
            ' matches here.
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/SECOND_YEAR_SHEET_ID/pub?gid=25092681&single=true&output=pdf")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Second Year" And ComboBox2.Text = "Complete Record (PDF)" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/SECOND_YEAR_SHEET_ID/pub?gid=2054488980&single=true&output=pdf")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Third Year" And ComboBox2.Text = "Fill Attendance" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/forms/d/THIRD_YEAR_FORM_ID/viewform")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Third Year" And ComboBox2.Text = "Subjectwise Record" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/THIRD_YEAR_SHEET_ID/pubhtml?gid=387154043&single=true")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Third Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/THIRD_YEAR_SHEET_ID/pub?gid=387154043&single=true&output=pdf")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Third Year" And ComboBox2.Text = "Complete Record (PDF)" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/THIRD_YEAR_SHEET_ID/pub?gid=281790650&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox1.Text = "Final Year" And ComboBox2.Text = "Fill Attendance" Then
            ' The Final Year branches follow the same four-way pattern as the other years, with
            ' their own form and sheet.
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/forms/d/FINAL_YEAR_FORM_ID/viewform")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Final Year" And ComboBox2.Text = "Subjectwise Record" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/FINAL_YEAR_SHEET_ID/pubhtml?gid=1707890090&single=true")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Final Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/FINAL_YEAR_SHEET_ID/pub?gid=1707890090&single=true&output=pdf")
            WorkBench.ShowDialog()
        ElseIf ComboBox1.Text = "Final Year" And ComboBox2.Text = "Complete Record (PDF)" Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/FINAL_YEAR_SHEET_ID/pub?gid=617932678&single=true&output=pdf")
            WorkBench.ShowDialog()
        Else
            ' Reached when either box is empty or holds text outside the twelve pairs.
            MsgBox("Please Select Documentation Or Year")
        End If
    End Sub

    ''' <summary>
    ''' Only ComboBox3 is read here. The first four choices reuse WorkBench's browser, and the last
    ''' two open their own forms.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ComboBox3.Text = "Notification" Then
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
            ' "Leave Form" and "Gate Pass Application" call ShowDialog on their own forms without
            ' any navigation.
            leaveform.ShowDialog()
        ElseIf ComboBox3.Text = "Gate Pass Application" Then
            gatepass.ShowDialog()
        Else
            ' An empty box, or text outside the six listed choices, lands here.
            MsgBox("Please Select choice")
        End If
    End Sub
End Class

''' <summary>
''' Handles two buttons that turn drop-down choices into either a web page shown in the shared
''' WorkBench form or another dialog form. WorkBench is used through its default instance: each
''' branch calls Navigate on its WebBrowser1 before ShowDialog, so the page starts loading before
''' the form appears, and the same instance is reused on each click. Choices are matched as exact,
''' case-sensitive text, and anything unmatched, including an empty selection, ends in a message
''' box.
''' </summary>
Public Class ElectricalDepartmentForm

    ''' <summary>
    ''' Only ComboBox3 decides the action. The branches are exclusive, so at most one form opens per
    ''' click.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

        If (ComboBox3.Text = "Notification") Then
            WorkBench.WebBrowser1.Navigate("www.college-notices.example")
            ' ShowDialog is modal, so this handler waits until WorkBench is closed before
            ' returning.
            WorkBench.ShowDialog()
        ElseIf (ComboBox3.Text = "E-mail") Then
            WorkBench.WebBrowser1.Navigate("www.gmail.com")
            WorkBench.ShowDialog()
        ElseIf (ComboBox3.Text = "Breaking News") Then
            WorkBench.WebBrowser1.Navigate("https://news.google.co.in/")
            WorkBench.ShowDialog()
        ElseIf (ComboBox3.Text = "Live Cricket") Then
            WorkBench.WebBrowser1.Navigate("http://www.cricbuzz.com/cricket-match/live-scores")
            WorkBench.ShowDialog()
        ElseIf (ComboBox3.Text = "Leave Form") Then
            ' Leave and gate pass options open their own forms modally, with no browser
            ' navigation.
            leaveform.ShowDialog()
        ElseIf (ComboBox3.Text = "Gate Pass Application") Then
            gatepass.ShowDialog()
        Else
            ' Reached when ComboBox3 is empty or holds typed text that matches no listed option.
            MsgBox("Please Select choice")

        End If

    End Sub

    ''' <summary>
    ''' The year in ComboBox1 and the action in ComboBox2 select one of twelve URLs. For example,
    ''' "Third Year" with "Complete Record (PDF)" falls through to the branch that opens that year's
    ''' complete-record PDF.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click



        ' VB's And does not short-circuit, so both texts are compared on every test.
        If (ComboBox1.Text = "Second Year") And (ComboBox2.Text = "Fill Attendance") Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/forms/d/SECOND_YEAR_FORM_ID/viewform")
            WorkBench.ShowDialog()

        ElseIf (ComboBox1.Text = "Second Year") And (ComboBox2.Text = "Subjectwise Record") Then
            ' The HTML view and the PDF branch below use the same gid on the same sheet and differ
            ' only by pubhtml versus pub with output=pdf. The complete record uses a different
            ' gid.
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/SECOND_YEAR_SHEET_ID/pubhtml?gid=879677463&single=true")
            WorkBench.ShowDialog()

        ElseIf (ComboBox1.Text = "Second Year") And (ComboBox2.Text = "Subjectwise Record (PDF)") Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/SECOND_YEAR_SHEET_ID/pub?gid=879677463&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf (ComboBox1.Text = "Second Year") And (ComboBox2.Text = "Complete Record (PDF)") Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/SECOND_YEAR_SHEET_ID/pub?gid=326461220&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf (ComboBox1.Text = "Third Year") And (ComboBox2.Text = "Fill Attendance") Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/forms/d/THIRD_YEAR_FORM_ID/viewform")
            WorkBench.ShowDialog()

        ElseIf (ComboBox1.Text = "Third Year") And (ComboBox2.Text = "Subjectwise Record") Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/THIRD_YEAR_SHEET_ID/pubhtml?gid=462900544&single=true")
            WorkBench.ShowDialog()

        ElseIf (ComboBox1.Text = "Third Year") And (ComboBox2.Text = "Subjectwise Record (PDF)") Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/THIRD_YEAR_SHEET_ID/pub?gid=462900544&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf (ComboBox1.Text = "Third Year") And (ComboBox2.Text = "Complete Record (PDF)") Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/THIRD_YEAR_SHEET_ID/pub?gid=1471818224&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf (ComboBox1.Text = "Final Year") And (ComboBox2.Text = "Fill Attendance") Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/forms/d/FINAL_YEAR_FORM_ID/viewform")
            WorkBench.ShowDialog()

        ElseIf (ComboBox1.Text = "Final Year") And (ComboBox2.Text = "Subjectwise Record") Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/FINAL_YEAR_SHEET_ID/pubhtml?gid=390220256&single=true")
            WorkBench.ShowDialog()

        ElseIf (ComboBox1.Text = "Final Year") And (ComboBox2.Text = "Subjectwise Record (PDF)") Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/FINAL_YEAR_SHEET_ID/pub?gid=390220256&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf (ComboBox1.Text = "Final Year") And (ComboBox2.Text = "Complete Record (PDF)") Then
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/FINAL_YEAR_SHEET_ID/pub?gid=1599556180&single=true&output=pdf")
            WorkBench.ShowDialog()

        Else
            ' Shown for any pair not listed above, including when either box is empty.
            MsgBox("Please Select Documentation Or Year")
        End If

    End Sub
End Class

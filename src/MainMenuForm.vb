''' <summary>
''' Menu form whose two buttons read combo box text and open another form as a modal dialog. Button2
''' maps one choice either to a web page loaded into the shared WorkBench browser or to the leave or
''' gate pass form. Button1 pairs a division with an action to pick a form or a published sheet, as
''' HTML or PDF. Each matching branch navigates first and then calls ShowDialog, so the menu is
''' blocked until that form closes. Text is matched exactly, and anything unmatched, including empty
''' text, only shows a prompt.
''' </summary>
Public Class MainMenuForm

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Matching uses the displayed text, so renaming a list item without changing these strings
        ' sends that choice to the prompt.
        If (ComboBox3.Text = "Notification") Then
            WorkBench.WebBrowser1.Navigate("www.college-notices.example")
            ' Navigate only starts the load, so the page may still be loading when the dialog
            ' opens.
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
            leaveform.ShowDialog()

        ElseIf (ComboBox3.Text = "Gate Pass Application") Then
            gatepass.ShowDialog()

        Else
            MsgBox("Please Select choice")


        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Both boxes must match; a division with an unknown action, or the reverse, falls through
        ' to the prompt.
        If (ComboBox1.Text = "DIVISION A" And ComboBox2.Text = "Fill Attendance") Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/forms/d/DIVISION_A_FORM_ID/viewform")
            WorkBench.ShowDialog()

        ElseIf (ComboBox1.Text = "DIVISION A" And ComboBox2.Text = "Subjectwise Record") Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/DIVISION_A_SHEET_ID/pubhtml?gid=1990116438&single=true")
            WorkBench.ShowDialog()

        ElseIf (ComboBox1.Text = "DIVISION A" And ComboBox2.Text = "Subjectwise Record (PDF)") Then

            ' Same sheet tab as the previous branch, but output=pdf asks for a PDF export instead
            ' of the HTML view.
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/DIVISION_A_SHEET_ID/pub?gid=1990116438&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf (ComboBox1.Text = "DIVISION A" And ComboBox2.Text = "Complete Record (PDF)") Then

            ' A different gid selects another tab of the same spreadsheet.
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/DIVISION_A_SHEET_ID/pub?gid=962691899&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf (ComboBox1.Text = "DIVISION B" And ComboBox2.Text = "Fill Attendance") Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/forms/d/DIVISION_B_FORM_ID/viewform")
            WorkBench.ShowDialog()

        ElseIf (ComboBox1.Text = "DIVISION B" And ComboBox2.Text = "Subjectwise Record") Then


            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/DIVISION_B_SHEET_ID/pubhtml?gid=1931271344&single=true")
            WorkBench.ShowDialog()

        ElseIf (ComboBox1.Text = "DIVISION B" And ComboBox2.Text = "Subjectwise Record (PDF)") Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/DIVISION_B_SHEET_ID/pub?gid=1931271344&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf (ComboBox1.Text = "DIVISION B" And ComboBox2.Text = "Complete Record (PDF)") Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/DIVISION_B_SHEET_ID/pub?gid=1701023174&single=true&output=pdf")
            WorkBench.ShowDialog()

        Else
            MsgBox("Please Select Documentation Or Year")

        End If


    End Sub
End Class

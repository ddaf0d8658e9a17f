''' <summary>
''' Lets a user pick a department, a year or division, and a record kind from three combo boxes,
''' then opens the matching published spreadsheet as a PDF inside the WorkBench form's web browser.
''' Button1 maps each recognized triple to one fixed address and shows WorkBench as a modal dialog,
''' while Button2 opens a fixed notice page the same way. A timer keeps a label showing the current
''' time. The state shared with other code is the default WorkBench instance and its WebBrowser1
''' control, which each navigation here reuses.
''' </summary>
Public Class principal

    ''' <summary>
    ''' Tick fires only while Timer1 is enabled, so the clock label refreshes at the timer's
    ''' configured interval and stays unchanged otherwise.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' TimeOfDay returns a Date holding only a time of day, and assigning it to Text relies on
        ' implicit conversion to its default string form, so the label shows the time formatted by
        ' the current culture.
        Label5.Text = TimeOfDay

    End Sub

    ''' <summary>
    ''' Resolves the three selections into one address by testing the triples in order. Each branch
    ''' tests a distinct combination, so at most one can match. 34 combinations are recognized: five
    ''' departments with Second, Third or Final Year, plus FIRST YEAR with Division A or B, each
    ''' paired with a subjectwise or complete record.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' ComboBox5 holds the department, ComboBox1 the year or division, and ComboBox2 the record
        ' kind. All three texts must equal the literals exactly. For example, CIVIL with Second
        ' Year and Subjectwise Record (PDF) matches here, while an empty or misspelled selection
        ' in any box falls through to the Else message. The non-short-circuit And evaluates all
        ' three comparisons, but they only read Text.
        If ComboBox5.Text = "CIVIL" And ComboBox1.Text = "Second Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then

            ' Navigation is requested before ShowDialog because ShowDialog blocks this handler
            ' until WorkBench closes. In the other order, the page would load only after the
            ' window was dismissed. The query asks for the published sheet as a single-tab PDF.
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/CIVIL_SECOND_YEAR_SHEET_ID/pub?gid=25092681&single=true&output=pdf")
            ' Returns only when the user closes WorkBench, so this form cannot be used while a
            ' record is open.
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "CIVIL" And ComboBox1.Text = "Second Year" And ComboBox2.Text = "Complete Record (PDF)" Then

            ' Uses the same spreadsheet as the subjectwise branch above. The two record kinds for
            ' one year differ only in the gid value, so adding a record kind means adding a branch
            ' with its own gid.
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/CIVIL_SECOND_YEAR_SHEET_ID/pub?gid=2054488980&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "CIVIL" And ComboBox1.Text = "Third Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then

            ' Each year within a department has its own spreadsheet, so changing a year's source
            ' means editing both its subjectwise and complete branches.
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/CIVIL_THIRD_YEAR_SHEET_ID/pub?gid=387154043&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "CIVIL" And ComboBox1.Text = "Third Year" And ComboBox2.Text = "Complete Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/CIVIL_THIRD_YEAR_SHEET_ID/pub?gid=281790650&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "CIVIL" And ComboBox1.Text = "Final Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/CIVIL_FINAL_YEAR_SHEET_ID/pub?gid=1707890090&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "CIVIL" And ComboBox1.Text = "Final Year" And ComboBox2.Text = "Complete Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/CIVIL_FINAL_YEAR_SHEET_ID/pub?gid=617932678&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "COMPUTER" And ComboBox1.Text = "Second Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then

            ' The COMPUTER block repeats the CIVIL pattern: three years, two record kinds each,
            ' and one spreadsheet per year.
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/COMPUTER_SECOND_YEAR_SHEET_ID/pub?gid=288477367&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "COMPUTER" And ComboBox1.Text = "Second Year" And ComboBox2.Text = "Complete Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/COMPUTER_SECOND_YEAR_SHEET_ID/pub?gid=665470303&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "COMPUTER" And ComboBox1.Text = "Third Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/COMPUTER_THIRD_YEAR_SHEET_ID/pub?gid=1012803400&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "COMPUTER" And ComboBox1.Text = "Third Year" And ComboBox2.Text = "Complete Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/COMPUTER_THIRD_YEAR_SHEET_ID/pub?gid=1804352849&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "COMPUTER" And ComboBox1.Text = "Final Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/COMPUTER_FINAL_YEAR_SHEET_ID/pub?gid=876156667&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "COMPUTER" And ComboBox1.Text = "Final Year" And ComboBox2.Text = "Complete Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/COMPUTER_FINAL_YEAR_SHEET_ID/pub?gid=474978201&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "E&TC" And ComboBox1.Text = "Second Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then

            ' The department literal contains an ampersand, so the combo box text must read E&TC
            ' exactly as written for these six branches to match.
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/ETC_SECOND_YEAR_SHEET_ID/pub?gid=1202433353&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "E&TC" And ComboBox1.Text = "Second Year" And ComboBox2.Text = "Complete Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/ETC_SECOND_YEAR_SHEET_ID/pub?gid=737868575&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "E&TC" And ComboBox1.Text = "Third Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/ETC_THIRD_YEAR_SHEET_ID/pub?gid=1451842235&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "E&TC" And ComboBox1.Text = "Third Year" And ComboBox2.Text = "Complete Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/ETC_THIRD_YEAR_SHEET_ID/pub?gid=1390164138&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "E&TC" And ComboBox1.Text = "Final Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/ETC_FINAL_YEAR_SHEET_ID/pub?gid=1838006027&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "E&TC" And ComboBox1.Text = "Final Year" And ComboBox2.Text = "Complete Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/ETC_FINAL_YEAR_SHEET_ID/pub?gid=2121868966&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "ELECTRICAL" And ComboBox1.Text = "Second Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/ELECTRICAL_SECOND_YEAR_SHEET_ID/pub?gid=879677463&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "ELECTRICAL" And ComboBox1.Text = "Second Year" And ComboBox2.Text = "Complete Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/ELECTRICAL_SECOND_YEAR_SHEET_ID/pub?gid=326461220&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "ELECTRICAL" And ComboBox1.Text = "Third Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/ELECTRICAL_THIRD_YEAR_SHEET_ID/pub?gid=462900544&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "ELECTRICAL" And ComboBox1.Text = "Third Year" And ComboBox2.Text = "Complete Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/ELECTRICAL_THIRD_YEAR_SHEET_ID/pub?gid=1471818224&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "ELECTRICAL" And ComboBox1.Text = "Final Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/ELECTRICAL_FINAL_YEAR_SHEET_ID/pub?gid=390220256&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "ELECTRICAL" And ComboBox1.Text = "Final Year" And ComboBox2.Text = "Complete Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/ELECTRICAL_FINAL_YEAR_SHEET_ID/pub?gid=1599556180&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "MECHANICAL" And ComboBox1.Text = "Second Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then

            ' MECHANICAL is the last department block. The FIRST YEAR block that follows reads the
            ' second selector differently.
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/MECHANICAL_SECOND_YEAR_SHEET_ID/pub?gid=133326462&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "MECHANICAL" And ComboBox1.Text = "Second Year" And ComboBox2.Text = "Complete Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/MECHANICAL_SECOND_YEAR_SHEET_ID/pub?gid=531610147&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "MECHANICAL" And ComboBox1.Text = "Third Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/MECHANICAL_THIRD_YEAR_SHEET_ID/pub?gid=854232397&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "MECHANICAL" And ComboBox1.Text = "Third Year" And ComboBox2.Text = "Complete Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/MECHANICAL_THIRD_YEAR_SHEET_ID/pub?gid=934760029&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "MECHANICAL" And ComboBox1.Text = "Final Year" And ComboBox2.Text = "Subjectwise Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/MECHANICAL_FINAL_YEAR_SHEET_ID/pub?gid=1813601703&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "MECHANICAL" And ComboBox1.Text = "Final Year" And ComboBox2.Text = "Complete Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/MECHANICAL_FINAL_YEAR_SHEET_ID/pub?gid=443898402&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "FIRST YEAR" And ComboBox1.Text = "Division A" And ComboBox2.Text = "Subjectwise Record (PDF)" Then

            ' For FIRST YEAR, ComboBox1 is read as a division rather than a year. A combination
            ' such as FIRST YEAR with Second Year therefore matches no branch and reaches the Else
            ' message, as does any department paired with Division A.
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/FIRST_YEAR_DIVISION_A_SHEET_ID/pub?gid=1990116438&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "FIRST YEAR" And ComboBox1.Text = "Division A" And ComboBox2.Text = "Complete Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/FIRST_YEAR_DIVISION_A_SHEET_ID/pub?gid=962691899&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "FIRST YEAR" And ComboBox1.Text = "Division B" And ComboBox2.Text = "Subjectwise Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/FIRST_YEAR_DIVISION_B_SHEET_ID/pub?gid=1931271344&single=true&output=pdf")
            WorkBench.ShowDialog()

        ElseIf ComboBox5.Text = "FIRST YEAR" And ComboBox1.Text = "Division B" And ComboBox2.Text = "Complete Record (PDF)" Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/FIRST_YEAR_DIVISION_B_SHEET_ID/pub?gid=1701023174&single=true&output=pdf")
            WorkBench.ShowDialog()

        Else
            ' Reached for any unrecognized or incomplete selection. WorkBench is neither navigated
            ' nor shown, so the user stays on this form to correct the boxes.
            MsgBox("Please verify information once again")
        End If

    End Sub

    ''' <summary>
    ''' Opens a fixed notice page regardless of the combo box selections, using the same
    ''' navigate-then-show order as Button1.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        WorkBench.WebBrowser1.Navigate("http://www.noticeboard.example")
        ' Like Button1's branches, this blocks until WorkBench is closed.
        WorkBench.ShowDialog()
    End Sub
End Class

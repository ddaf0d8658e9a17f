''' <summary>
''' Sends the user's menu choices to web pages or to other forms. The ComboBox3 button picks a page
''' or a dialog, and the ComboBox1/ComboBox2 button picks a class year and a record type. Web
''' choices load a page into WorkBench's WebBrowser1 and then open WorkBench modally, so each
''' handler waits until that window closes. Choices are matched against the exact combo box text, so
''' renaming an item in the designer means changing the string here too.
''' </summary>
Public Class DepartmentForm

    Private Sub DepartmentForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Each branch compares ComboBox3.Text with a fixed item text. Empty or unmatched text
        ' falls through to the message at the end.
        If (ComboBox3.Text = "Notification") Then

            ' Navigate runs before ShowDialog so the shared WorkBench window opens already loading
            ' the new page. In the reverse order, the window would show the page from the previous
            ' choice and only navigate after it closed.
            WorkBench.WebBrowser1.Navigate("www.college-notices.example")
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

            ' The leave and gate pass choices open their own forms modally instead of the browser
            ' window.
            leaveform.ShowDialog()


        ElseIf (ComboBox3.Text = "Gate Pass Application") Then

            gatepass.ShowDialog()

        Else
            MsgBox("Please Select choice")

        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' Both combo boxes must match. For example, "Third Year" with "Fill Attendance" fails all
        ' four Second Year tests and is resolved in the next nested block.
        If (ComboBox1.Text = "Second Year" And ComboBox2.Text = "Fill Attendance") Then

            WorkBench.WebBrowser1.Navigate("https://docs.google.com/forms/d/SECOND_YEAR_FORM_ID/viewform")
            WorkBench.ShowDialog()

        ElseIf (ComboBox1.Text = "Second Year" And ComboBox2.Text = "Subjectwise Record") Then


            ' The on-screen record and its PDF use the same sheet and gid, and differ only in
            ' pubhtml versus pub with output=pdf. A change to a sheet tab must therefore be made
            ' in both lines.
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/SECOND_YEAR_SHEET_ID/pubhtml?gid=288477367&single=true")
            WorkBench.ShowDialog()


        ElseIf (ComboBox1.Text = "Second Year" And ComboBox2.Text = "Subjectwise Record (PDF)") Then


            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/SECOND_YEAR_SHEET_ID/pub?gid=288477367&single=true&output=pdf")
            WorkBench.ShowDialog()


        ElseIf (ComboBox1.Text = "Second Year" And ComboBox2.Text = "Complete Record (PDF)") Then


            ' Complete Record uses a different gid from the subjectwise lines, so it opens another
            ' tab of the same published spreadsheet.
            WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/SECOND_YEAR_SHEET_ID/pub?gid=665470303&single=true&output=pdf")
            WorkBench.ShowDialog()


        Else

            ' The year checks are nested inside Else blocks rather than chained, but they act as
            ' one chain: Third Year is tested only after every Second Year pair misses.
            If (ComboBox1.Text = "Third Year" And ComboBox2.Text = "Fill Attendance") Then


                WorkBench.WebBrowser1.Navigate("https://docs.google.com/forms/d/THIRD_YEAR_FORM_ID/viewform")
                WorkBench.ShowDialog()

            ElseIf (ComboBox1.Text = "Third Year" And ComboBox2.Text = "Subjectwise Record") Then


                WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/THIRD_YEAR_SHEET_ID/pubhtml?gid=1012803400&single=true")
                WorkBench.ShowDialog()


            ElseIf (ComboBox1.Text = "Third Year" And ComboBox2.Text = "Subjectwise Record (PDF)") Then


                WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/THIRD_YEAR_SHEET_ID/pub?gid=1012803400&single=true&output=pdf")
                WorkBench.ShowDialog()


            ElseIf (ComboBox1.Text = "Third Year" And ComboBox2.Text = "Complete Record (PDF)") Then


                WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/THIRD_YEAR_SHEET_ID/pub?gid=1804352849&single=true&output=pdf")
                WorkBench.ShowDialog()


            Else


                If (ComboBox1.Text = "Final Year" And ComboBox2.Text = "Fill Attendance") Then

                    WorkBench.WebBrowser1.Navigate("https://docs.google.com/forms/d/FINAL_YEAR_FORM_ID/viewform")
                    WorkBench.ShowDialog()

                ElseIf (ComboBox1.Text = "Final Year" And ComboBox2.Text = "Subjectwise Record") Then


                    WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/FINAL_YEAR_SHEET_ID/pubhtml?gid=876156667&single=true")
                    WorkBench.ShowDialog()


                ElseIf (ComboBox1.Text = "Final Year" And ComboBox2.Text = "Subjectwise Record (PDF)") Then


                    WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/FINAL_YEAR_SHEET_ID/pub?gid=876156667&single=true&output=pdf")
                    WorkBench.ShowDialog()


                ElseIf (ComboBox1.Text = "Final Year" And ComboBox2.Text = "Complete Record (PDF)") Then


                    WorkBench.WebBrowser1.Navigate("https://docs.google.com/spreadsheets/d/FINAL_YEAR_SHEET_ID/pub?gid=474978201&single=true&output=pdf")
                    WorkBench.ShowDialog()


                Else


                    ' Reached when either box is empty or the pair matches no branch, such as a
                    ' year chosen with no record type.
                    MsgBox("Please Select Documentation Or Year")

                End If
            End If
        End If

    End Sub
End Class

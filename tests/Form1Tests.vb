''' <summary>
''' xUnit tests that drive SampleSizer.Form1 by clicking its buttons and menu items and then reading
''' its result box or answering the message box that appears. A click that opens a modal box does
''' not return until that box closes. So the shared helper lets a timer find and answer the box
''' while the click is still waiting. One test switches the thread to German culture so that comma
''' decimals convert, and it restores the old culture afterwards.
''' </summary>
Public Class Form1Tests
    ' Runs click while a timer waits for the message box that it opens, presses the button
    ' captioned answer there, and returns the captions of that box's buttons ("" if none opened).
    Private Shared Function PressOnMessageBox(ByVal form As SampleSizer.Form1, ByVal answer As String, ByVal click As Action) As String
        Dim buttons = ""
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   ' Any open form other than the tested one counts as the box; a
                                   ' tick that finds none just waits for the next one.
                                   Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot form)
                                   If box Is Nothing Then Return
                                   ' Stopping first keeps a later tick from acting while the
                                   ' button click runs.
                                   timer.Stop()
                                   Dim found = box.Controls.OfType(Of Button)().ToList()
                                   buttons = String.Join(",", found.Select(Function(b) b.Text))
                                   ' First throws if no button carries the requested caption.
                                   found.First(Function(b) b.Text = answer).PerformClick()
                               End Sub
        timer.Start()
        click()
        ' If no box ever opened, the timer is still running, and disposing it keeps it from firing
        ' later.
        timer.Dispose()
        Return buttons
    End Function

    <Fact>
    Public Sub BerechnenGivesTheSampleSizeWithFinitePopulationCorrection()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' Under de-DE, "0,3" and "0,05" read as decimals.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Using form As New SampleSizer.Form1()
                form.Show()
                form.ButtonRechnen.PerformClick()
                ' The form's initial entries give 1015.
                Assert.Equal("1015", form.Ergebnis95.Text)

                form.Grundgesamtheit.Text = "1000"
                form.Stichprobenanteil.Text = "0,3"
                form.Intervallbreite.Text = "0,05"
                form.ButtonRechnen.PerformClick()
                Assert.Equal("246", form.Ergebnis95.Text)

                ' A zero width overflows and an empty box does not convert: both are reported.
                For Each width In {"0", ""}
                    form.Intervallbreite.Text = width
                    ' Each error box offers only an OK button.
                    Assert.Equal("OK", PressOnMessageBox(form, "OK", AddressOf form.ButtonRechnen.PerformClick))
                Next
            End Using
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub InfoShowsAMessageBoxClosedWithOk()
        Using form As New SampleSizer.Form1()
            form.Show()
            Assert.Equal("OK", PressOnMessageBox(form, "OK", AddressOf form.InfoToolStripMenuItem.PerformClick))
            Assert.True(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EndeAsksFirstAndNoKeepsTheFormOpen()
        Using form As New SampleSizer.Form1()
            form.Show()
            ' The button and the menu item each ask with Yes and No, and answering No leaves the
            ' form open.
            Assert.Equal("Yes,No", PressOnMessageBox(form, "No", AddressOf form.ButtonEnde.PerformClick))
            Assert.True(form.Visible)
            Assert.Equal("Yes,No", PressOnMessageBox(form, "No", AddressOf form.EndeToolStripMenuItem.PerformClick))
            Assert.True(form.Visible)
        End Using
    End Sub
End Class

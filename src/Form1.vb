Public Class Form1
    Private Sub ButtonEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonEnde.Click
        ' End stops the process at once, so FormClosing handlers and pending cleanup do not run.
        If MsgBox("Programm beenden?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            End
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("Copyright 2008-2011 by Musterberatung")
    End Sub

    Private Sub Berechnen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRechnen.Click
        Dim nenner As Integer
        Dim zaehler As Integer

        ' 1.96 is the z value for 95%. Text converts with the current culture, so
        ' "0,5" needs a comma locale. Example: p 0,5 and width 0,03 give 1068.
        Try
            ' An empty or non-numeric box throws InvalidCastException; a width of 0 gives
            ' Infinity, and assigning that to Integer throws OverflowException.
            zaehler = (1.96 * 1.96 * Stichprobenanteil.Text * (1 - Stichprobenanteil.Text)) / (Intervallbreite.Text ^ 2) + 1
            ' Finite-population correction; with 20000 this gives 1015. Integer assignment rounds each
            ' result.
            nenner = (zaehler / (1 + ((zaehler - 1) / Grundgesamtheit.Text))) + 1
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
            MsgBox("Ungültige Eingabe")
            ' Returning early leaves the previous result in Ergebnis95.
            Exit Sub
        End Try


        Ergebnis95.Text = nenner

    End Sub

    Private Sub InfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoToolStripMenuItem.Click
        MsgBox("Copyright 2008-2011 by Musterberatung")
    End Sub

    Private Sub EndeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EndeToolStripMenuItem.Click
        If MsgBox("Programm beenden?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            End
        End If
    End Sub


End Class

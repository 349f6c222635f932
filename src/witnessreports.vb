''' <summary>
''' Saves one witness report. A new witness row gets each field from its text box, is added to the
''' dataset's witness table, and is written through the adapter; a message then confirms the save.
''' </summary>
Public Class witnessreports

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' NewwitnessRow only makes a detached row. It joins the table, and so is sent by Update,
        ' only when AddwitnessRow runs.
        Dim newwitness As msDataDataSet.witnessRow = MsDataDataSet.witness.NewwitnessRow

        newwitness.witnessreporttype = reporttypebox.Text
        newwitness.witnessaccdescription = accdescriptionbox.Text
        newwitness.witnesinjurystate = injurystatebox.Text
        newwitness.witwhathappend = whathappendbox.Text
        newwitness.witnessfirsthandview = firsthandbox.Text
        newwitness.witsourceofinfo = sourceofinfobox.Text
        newwitness.witdidthevictimquit = victimquitbox.Text
        newwitness.harmingequipment = harmingequipmentbox.Text
        newwitness.witname = witnamebox.Text
        newwitness.witjobtitle = witjobtitlebox.Text
        newwitness.witdatereported = datereportedbox.Text

        MsDataDataSet.witness.AddwitnessRow(newwitness)
        ' If the save fails, UpdateOrReject removes the row and rethrows, so the confirmation
        ' below is not shown.
        UpdateOrReject(MsDataDataSet.witness, Sub() WitnessTableAdapter.Update(MsDataDataSet.witness))
        MsgBox("Witness Report Saved")
    End Sub
End Class

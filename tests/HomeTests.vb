''' <summary>
''' Checks that every button on the home form opens its own screen. The test clicks each button in
''' turn and looks through Application.OpenForms for a visible form of the matching type. Forms
''' opened earlier stay open, so each check is by type only.
''' </summary>
<Collection("program")>
Public Class HomeTests
    Implements IDisposable

    <Fact>
    Public Sub HomeOpensAsTheProgramStartsItAndEachEntryOpensItsScreen()
        Dim home = Forms.Home
        home.Show()
        ' Each home button is paired with the type of the form it should open. The eleven pairs
        ' cover every entry the test checks.
        Dim entries As New Dictionary(Of Button, Type) From {
            {home.WorkRequestButton, GetType(WorkRequest)}, {home.MaintainanceButton, GetType(Maintainance)},
            {home.PartsandInventoryButton, GetType(PartsandInventory)}, {home.ContactButton, GetType(contact)},
            {home.EquipmentButton, GetType(equipment)}, {home.PhoneBookButton, GetType(PhoneBook)},
            {home.WorkpermitButton, GetType(workpermit)}, {home.HotPermitViewerButton, GetType(HotPermitViewer)},
            {home.AccidentReportButton, GetType(AccidentReport)}, {home.NotesButton, GetType(notes)},
            {home.DbconfigButton, GetType(dbconfig)}}
        For Each entry In entries
            entry.Key.PerformClick()
            ' Contains passes as soon as any open form has the expected type and is visible.
            Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(f) f.GetType() Is entry.Value AndAlso f.Visible)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub
End Class

Imports System.IO

Public Class EntityTests

    <Fact>
    Public Sub EntityState_FirstChangeSticks_DeletedOverrides_IsDirtyFalseResets()
        Dim t As New Trainingstag
        Assert.False(t.IsDirty)
        t.DataStateChanged(BaseClass.EntityStateEnum.Added, "")
        t.DataStateChanged(BaseClass.EntityStateEnum.Modified, "")
        Assert.Equal(BaseClass.EntityStateEnum.Added, t.EntityState)
        t.DataStateChanged(BaseClass.EntityStateEnum.Deleted, "")
        Assert.Equal(BaseClass.EntityStateEnum.Deleted, t.EntityState)
        t.IsDirty = True
        Assert.True(t.IsDirty)
        t.IsDirty = False
        Assert.Equal(BaseClass.EntityStateEnum.Unchanged, t.EntityState)
    End Sub

    <Fact>
    Public Sub Checks_AreInclusiveAndThrowPastTheirBounds()
        Dim t As New Trainingstag
        Assert.True(t.CheckText(New String("x"c, 40), 40, "Feld"))
        Assert.Throws(Of Exception)(Function() t.CheckText(New String("x"c, 41), 40, "Feld"))
        Assert.True(t.CheckDec(20D, 250D, 20D, ""))
        Assert.True(t.CheckDec(250D, 250D, 20D, ""))
        Assert.Throws(Of Exception)(Function() t.CheckDec(19.99D, 250D, 20D, ""))
        Assert.Throws(Of Exception)(Function() t.Checkint(11, 10, 0, ""))
        Assert.True(t.Checkint(0, 10, 0, ""))
    End Sub

    <Fact>
    Public Sub Zyklus_RejectedWeightKeepsTheOldOne()
        Dim z As New Zyklus
        z.Gewicht = 80D
        Assert.Throws(Of Exception)(Sub() z.Gewicht = 10D)
        Assert.Equal(80D, z.Gewicht)
    End Sub

    <Fact>
    Public Sub Ernährung_DerivesMacrosFromWeightAndTargets()
        Dim e As New ErnährungDaten
        e.Körpergewicht = 80
        e.Eiweiß_g_kg_Soll = 2
        e.Kohlenhydrate_g_soll = 300
        e.Ernährung_kcal_Soll = 2500
        Assert.Equal(160.0F, e.Eiweiß_g_soll)
        Assert.Equal(656.0F, e.Eiweiß_kcal_soll, 2)
        Assert.Equal(1230.0F, e.Kohlenhydrate_kcal_soll, 2)
        Assert.Equal(614.0F, e.Fett_kcal_Soll, 1)
        Assert.Equal(66.02F, e.Fett_g_soll, 2)
        ' protein and carbohydrates past the total give a negative fat amount
        e.Ernährung_kcal_Soll = 1500
        Assert.True(e.Fett_g_soll < 0)
        ' the body weight drives the protein grams
        e.Körpergewicht = 100
        Assert.Equal(200.0F, e.Eiweiß_g_soll)
    End Sub

    <Fact>
    Public Sub EditableObjects_CancelRestoresTheFirstSnapshot_EndKeeps()
        Dim s As New Supplemente
        s.Produktname = "Kreatin"
        s.Menge = 5
        s.BeginEdit()
        s.Menge = 7
        s.BeginEdit()
        s.Produktname = "Zink"
        s.CancelEdit()
        Assert.Equal("Kreatin", s.Produktname)
        Assert.Equal(5.0F, s.Menge)
        s.BeginEdit()
        s.Menge = 9
        s.EndEdit()
        Assert.Equal(9.0F, s.Menge)
        ' a cancel after the edit has ended keeps the values
        s.CancelEdit()
        Assert.Equal(9.0F, s.Menge)

        Dim e As New ErnährungDaten
        e.Körpergewicht = 70
        e.BeginEdit()
        e.Körpergewicht = 90
        e.CancelEdit()
        Assert.Equal(70.0F, e.Körpergewicht)

        ' an exercise's remark is the base class's Bemerkung
        For Each ü As BaseÜbung In {New AusdauerÜbung, New KraftÜbung}
            Dim bearbeitung = DirectCast(ü, ComponentModel.IEditableObject)
            ü.Bemerkung = "locker"
            bearbeitung.BeginEdit()
            ü.Bemerkung = "hart"
            bearbeitung.CancelEdit()
            Assert.Equal("locker", ü.Bemerkung)
        Next
    End Sub

    <Fact>
    Public Sub Nachtruhe_TakesADecimalComma_AndIgnoresTextThatIsNoNumber()
        Dim t As New Trainingstag
        t.Nachtruhe = "7,5"
        t.Nachtruhe = ""
        t.Nachtruhe = "lang"
        Assert.Equal("7,5", t.Nachtruhe)
    End Sub

    <Fact>
    Public Sub DsData_WriteXmlReadXml_KeepsNameAndRows()
        Dim ds As New dsData
        Dim z = ds.tbl_Zyklen.Addtbl_ZyklenRow("Aufbau", 80D, "")
        Dim path As String = IO.Path.GetTempFileName()
        Try
            ds.WriteXml(path)
            Dim back As New DataSet
            back.ReadXml(path)
            Assert.Equal("dsData", back.DataSetName)
            Dim typed As New dsData
            typed.ReadXml(path)
            Assert.Equal("Aufbau", typed.tbl_Zyklen.FindByZyklus_ID(z.Zyklus_ID).Zyklusname)
        Finally
            File.Delete(path)
        End Try
    End Sub
End Class

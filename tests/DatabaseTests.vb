' Checks the database layer from a fresh file: AutoGenID numbering, DBUtil lookups of inserted
' rows, and Compact and Repair from the menu keeping the data and leaving no temporary file.
Imports QualaDex

''' <summary>The database: made from the schema, read through DBUtil, numbered by AutoGenID, compacted.</summary>
<Collection("Program")>
Public Class DatabaseTests

    <Fact>
    Public Sub TheFirstUseMakesTheDatabaseAndLookUpsReadWhatWasInserted()
        TestDb.Fresh()
        ' On a fresh database the first call returns 1 and leaves the database file behind.
        Assert.Equal(1L, AutoGenID("Ingredient"))
        Assert.True(IO.File.Exists(TestDb.FilePath))

        TestDb.Execute("INSERT INTO Ingredient (ID, Name, MinLimit, CreatedOn) VALUES (7, ?, 2.5, ?)", "Corn", New Date(2024, 3, 1, 10, 0, 0))
        ' With the highest ID at 7 the next number is 8, one above the maximum.
        Assert.Equal(8L, AutoGenID("Ingredient"))
        Dim db As New DBUtil
        Assert.Equal("Corn", db.DataLookUp("Ingredient", "Name", "ID = 7"))
        Assert.Equal("2.5", db.DataLookUp("Ingredient", "MinLimit", "ID = 7"))
        Assert.Equal(New Date(2024, 3, 1, 10, 0, 0), CDate(db.DataLookUp("Ingredient", "CreatedOn", "ID = 7")))
        ' A lookup that matches no row returns Nothing.
        Assert.Null(db.DataLookUp("Ingredient", "Name", "ID = 8"))
    End Sub

    <Fact>
    Public Sub CompactAndRepairFromTheMenuKeepsTheData()
        TestDb.Fresh()
        AutoGenID("Customer")
        TestDb.Execute("INSERT INTO Customer (ID, Name) VALUES (1, 'Farm A')")
        Dim main As New frmMain
        Try
            main.mnuCompact.PerformClick()
            Assert.Equal("The database has been compacted.", main.stbMain.Panels(0).Text)
        Finally
            Splash_Screen.Close()
            main.Close()
        End Try
        Assert.Equal("Farm A", New DBUtil().DataLookUp("Customer", "Name", "ID = 1"))
        ' Compaction must not leave its Temp.FMD behind in the Data folder.
        Assert.False(IO.File.Exists(IO.Path.Combine(AppPath(), "Data", "Temp.FMD")))
    End Sub
End Class

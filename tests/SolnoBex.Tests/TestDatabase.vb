Imports System.IO
Imports DevExpress.XtraEditors
Imports SolnoBex.Data

''' <summary>Fresh database files for the tests, with message boxes answered instead of shown.</summary>
Friend Module TestDatabase
    ''' <summary>A new folder under the temporary folder.</summary>
    Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "solnobex-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>Points Database at a new, empty database in a new folder, and returns the folder.</summary>
    Function Create() As String
        XtraMessageBox.TestAnswer = DialogResult.OK
        XtraMessageBox.Shown.Clear()
        Dim folder As String = NewFolder()
        Database.DataPath = Path.Combine(folder, Database.DatabaseName)
        Assert.True(Database.CreateDatabase(), String.Join(vbLf, XtraMessageBox.Shown))
        Return folder
    End Function
End Module

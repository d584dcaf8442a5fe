<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Points the program at a fresh copy of the database that stubs/odbc/setup.sh made from the
''' shipped schema in the test output's Data folder, with a fresh log beside it; BSDatabase
''' and the table adapters' MLLConnectionString both reach it.
''' </summary>
Module TestData

    Function FreshDatabase() As String
        Dim sRoot As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim sFolder As String = Path.Combine(sRoot, "Data")
        Directory.CreateDirectory(sFolder)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data", "MLL.mdb"), Path.Combine(sFolder, "MLL.mdb"))
        GlobalVars.APPLICATION_PATH_DATA = sFolder
        AppDomain.CurrentDomain.SetData("DataDirectory", sRoot)
        GlobalVars.MyLogFile = Path.Combine(sFolder, "test.log")
        Return sFolder
    End Function

    Sub Exec(ByVal ParamArray SQL() As String)
        Dim MyDB As New BSDatabase
        For Each sSQL As String In SQL
            MyDB.ConnExec(sSQL)
        Next
    End Sub

    Function Logged() As String
        Return If(File.Exists(GlobalVars.MyLogFile), File.ReadAllText(GlobalVars.MyLogFile), "")
    End Function

End Module

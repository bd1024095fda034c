''' <summary>
''' Program-wide values the forms use before the main window exists: the message-box caption,
''' the look and feel handed to XtraMessageBox, and the start-up log call.
''' </summary>
Public Module Main

    Public title As String = "DalviVio 5.0"

    ''' <summary>
    ''' The default look and feel, which MyApplication skins at start-up, so it is valid while the
    ''' welcome dialog runs.
    ''' </summary>
    Public lafmc As DevExpress.LookAndFeel.UserLookAndFeel = DevExpress.LookAndFeel.UserLookAndFeel.Default

    ''' <summary>
    ''' Logger appends to a file in the data folder but does not create the folder, so the folder
    ''' is made here; this is the first log write of a run.
    ''' </summary>
    Public Sub LogMe(ByVal message As String)
        IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\MeldaLor ERC 5.0")
        Logger.WriteToLog(message)
    End Sub

End Module

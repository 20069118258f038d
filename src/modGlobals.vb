Module modGlobals

    'The profile last read by clsConfig.Load_Names, proposed again when saving
    Public FileOpened As String = ""

End Module

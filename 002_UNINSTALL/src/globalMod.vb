''' <summary>
''' Holds uninst, which frmBackup clears on failure and sets when uninstalling.
''' </summary>
Module globalMod
    Public uninst As Boolean = False
End Module

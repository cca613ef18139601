''' <summary>
''' Lists the function keys that globalModule.shortcut_keys handles on frmMain and the screen each
''' one opens.
''' </summary>
Public Class frm_shortcutkeys

End Class

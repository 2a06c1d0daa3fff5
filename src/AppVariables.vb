' State shared between the windows. -1 is True in VB, 0 False.
Module AppVariables
    ' A download of the Updates window is running.
    Public StillDownloading As Integer
    ' The main window was closed during a download; the program ends when the download does.
    Public NeedsToClose As Integer
End Module

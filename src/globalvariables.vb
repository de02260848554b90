' Holds application-wide state shared across forms. Most flags are strings holding "True" or
' "False" rather than Booleans, so readers convert them, as the dead-pixel form does with CBool.
' Folder paths are read once from Environment special folders when the module initialises.
' IsMSStoreBuild is also fixed at that point, by checking whether msstore.txt sits beside the
' executable.
Imports System.IO

Public Module globalvariables

    ''' <summary>
    ''' Read through CBool, so it must keep text CBool accepts, such as "True" or "False".
    ''' </summary>
    Public GlobalActivatePro As String = "False"

    Public ActiveInternetConnection As String = "False"

    Public NewUpdateFormShown As String = "False"

    Public MustUpdateESU As String = "False"

    Public ESUStartedWithWindows As String = "False"

    Public bulkpasswords As String = ""

    Public GlobalAutoCleanTaskTime As String = ""

    Public GlobalAutoUpdate As String = "False"

    Public GlobalReadInAppFile As String = "False"

    Public GlobalCommunityShow As String = "False"

    Public ESULoadingSettings As Boolean = False

    Public adpopupdate As String = "Not Shown"

    Public pushadpopup As String = "0"

    Public ADPOPUPHolderPictureBoxURLPath As String = ""

    Public ADHolderPictureBoxURLPath As String = ""

    Public ADPOPUpWindowShow As String = "False"

    Public feedbackpopupdate As String = "Not Shown"

    Public localappdata As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData)

    Public programdata As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)

    ''' <summary>
    ''' Sysnative is a Windows alias through which a 32-bit process reaches the 64-bit System32
    ''' folder.
    ''' </summary>
    Public system32folder As String = Environment.GetFolderPath(Environment.SpecialFolder.Windows) & "\Sysnative"

    Public userprofile As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile)

    Public userdocuments As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

    Public userappdataroaming As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)

    Public windowsfolder As String = Environment.GetFolderPath(Environment.SpecialFolder.Windows)

    Public GlobalADSiteURL As String = ""

    Public CurrentTab As String = "unknown"

    ''' <summary>
    ''' Set once during module initialisation, so a msstore.txt added or removed later is not seen.
    ''' </summary>
    Public ReadOnly IsMSStoreBuild As Boolean = IsMicrosoftStoreVersion()

    ''' <summary>
    ''' Only the file's presence is tested, never its content, and any exception from the path
    ''' lookup or the check yields False.
    ''' </summary>
    Public Function IsMicrosoftStoreVersion() As Boolean
        Try
            Dim exeDirectory As String = Application.StartupPath
            Dim flagPath As String = Path.Combine(exeDirectory, "msstore.txt")

            Return File.Exists(flagPath)
        Catch
            Return False
        End Try
    End Function


End Module

''' <summary>
''' Holds program-wide state as public fields that any code can change: text and size values, a flag
''' stored as the string "False", and an initially empty string list.
''' </summary>
Public Module CleaningCodeglobalvariables
    Public Clean_And_Analyze_Info As String = "Nothing To Show"
    Public Clean_And_Analyze_Total_File_Size_Info As String = "0.00"
    Public Analyze_Total_Option_File_Size_Info As String = "0.00"
    Public Rename_File_Before_Clean As String = "False"
    Public FoldersToExcludeDelete As New List(Of String)
End Module

Imports System.Resources

''' <summary>
''' The program's language strings: one resource manager over the English string table
''' (Language.resx), read by key, e.g. modLanguages.ResourceMngr.GetString("tWarning").
''' </summary>
Public Module modLanguages
    Public ResourceMngr As New ResourceManager("Coffee_Roast.Language", GetType(modLanguages).Assembly)
End Module

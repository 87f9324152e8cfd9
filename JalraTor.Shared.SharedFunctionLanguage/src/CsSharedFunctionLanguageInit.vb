''' <summary>
''' Holds one shared clsCsSharedFunctionLanguage instance for the rest of the program to use.
''' </summary>
Public Module CsSharedFunctionLanguageInit
	Public CsSharedFunctionLanguage As New clsCsSharedFunctionLanguage
End Module

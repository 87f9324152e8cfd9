Imports JalraTor.Publics
Friend Module mdlCSLabel
#Region "Main"
    'Gibt einen Wert zurück ob es sich um einen Headerlabel handelt
    Public Function IsHeaderLabel(ByVal Type As enumLabelArt) As Boolean
        ' Only these five label types count as headers; every other value, including ones added
        ' later, returns False.
        Select Case Type
            Case enumLabelArt.Headline, enumLabelArt.ErrorHeadline, enumLabelArt.MessageBoxHeadline, enumLabelArt.Headline_Highlighted, enumLabelArt.FilterHeadliner
                Return True
        End Select
        Return False
    End Function
#End Region
#Region "Main On Server"
#End Region
#Region "Else"
#End Region
End Module

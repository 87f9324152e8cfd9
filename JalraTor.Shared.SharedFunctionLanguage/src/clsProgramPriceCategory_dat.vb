''' <summary>
''' Price category table: the special IdKeys that stand for no category or for every category.
''' </summary>
Public Class clsProgramPriceCategory_dat

    Public Enum enumSpecialPriceGroupIdNumbers As Long
        ''' <summary>No price category assigned (an unset key).</summary>
        WithoutPriceCategory = 0
        ''' <summary>Valid for all price categories.</summary>
        ForAllGroups = -1
    End Enum

End Class

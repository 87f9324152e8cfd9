' Holds one public Boolean switch per table, plus two nested statistic-field selections, and every
' switch starts as True. Names joined by underscores pair a parent table with a table that hangs
' off it, for example Address_Communication under Address, or
' CustomerEvent_Agent_Address_Selection several levels below CustomerEvent. The switches are plain
' fields with no logic linking them, so turning off a parent does not turn off its dependents.
' Code that reads this class must check each relevant switch itself.
Partial Public Class CSStructure
    Partial Public Class clsUsedTables
        Public Main As Boolean = True

        Public Address As Boolean = True
        Public Address_Communication As Boolean = True
        Public Address_Selection As Boolean = True

        Public ContactPerson As Boolean = True
        Public ContactPerson_Communication As Boolean = True
        Public ContactPerson_Selection As Boolean = True

        Public BankConnection As Boolean = True
        Public Customer As Boolean = True

        Public CustomerDistributorInfo As Boolean = True
        ''' <summary>
        ''' Created with New in the field initializer, so each clsUsedTables instance gets its own
        ''' statistic selection, which is never Nothing on a new object.
        ''' </summary>
        Public CustomerDistributorInfo_Distributor_Statistic As New clsUsedFields_Statistic
        Public CustomerHelpForSale As Boolean = True
        Public CustomerArticleStatistic As Boolean = True


        Public CustomerAgentInfo As Boolean = True
        ''' <summary>
        ''' Same as the distributor statistic: a separate instance per object, created when the
        ''' object is built.
        ''' </summary>
        Public CustomerAgentInfo_Agent_Statistic As New clsUsedFields_Statistic

        Public CustomerAssociationInfo As Boolean = True
        Public CustomerObject As Boolean = True


        Public CustomerSpecialCondition As Boolean = True
        Public CustomerSpecialAllowance_ArticleType As Boolean = True
        Public CustomerSpecialProvision_ArticleType As Boolean = True

        Public CustomerAgreement As Boolean = True

        Public CustomerEvent As Boolean = True
        Public CustomerEvent_Distributor As Boolean = True
        Public CustomerEvent_Distributor_Address As Boolean = True
        Public CustomerEvent_Distributor_Address_Communication As Boolean = True
        Public CustomerEvent_Distributor_Address_Selection As Boolean = True

        Public CustomerEvent_Agent As Boolean = True
        Public CustomerEvent_Agent_Address As Boolean = True
        Public CustomerEvent_Agent_Address_Communication As Boolean = True
        Public CustomerEvent_Agent_Address_Selection As Boolean = True

        Public CustomerEvent_Project As Boolean = True
        Public CustomerEvent_Object As Boolean = True

        Public CustomerEvent_ContactPerson As Boolean = True

        ''' <summary>
        ''' The brackets let the keyword Object be used as a field name, and callers refer to it as
        ''' .Object.
        ''' </summary>
        Public [Object] As Boolean = True
    End Class
End Class

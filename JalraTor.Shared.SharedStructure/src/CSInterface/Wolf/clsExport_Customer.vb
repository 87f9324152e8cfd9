' Holds one customer record as a plain data object, with no logic of its own: every field is an
' auto-property whose initializer gives it a default, and the class does not validate or link any
' of its fields.
Imports CSStructure

Namespace CSInterface.Wolf
    Public Class clsExport_Customer
        ''' <summary>
        ''' The empty constructor still returns a fully defaulted object, because property
        ''' initializers run as part of construction before this body.
        ''' </summary>
        Public Sub New()

        End Sub

        ''' <summary>
        ''' Starts at -1, like every other _ID property, so a new instance carries -1 until it is
        ''' assigned; nothing here stops a caller from setting -1 explicitly.
        ''' </summary>
        Public Property Customer_ID As Long = -1
        ''' <summary>
        ''' String properties start as "" rather than Nothing, so they can be read without a null
        ''' check until a caller assigns Nothing through the setter.
        ''' </summary>
        Public Property Matchcode As String = ""
        Public Property Company1 As String = ""
        Public Property Company2 As String = ""
        Public Property Company3 As String = ""

        Public Property State As String = ""
        Public Property Postcode As String = ""
        Public Property City As String = ""
        Public Property Street As String = ""
        Public Property HouseNumber As String = ""
        Public Property HouseNumberAddOn As String = ""
        Public Property Phone As String = ""
        Public Property Fax As String = ""
        Public Property Mail As String = ""
        Public Property Internet As String = ""

        Public Property GLN As String = ""
        Public Property TaxID As String = ""

        ''' <summary>
        ''' The ten numbered Agent_Category pairs are independent properties, and nothing checks
        ''' that an ID and its text agree or are set together.
        ''' </summary>
        Public Property Agent_Category_1_ID As Long = -1
        Public Property Agent_Category_1 As String = ""

        Public Property Agent_Category_2_ID As Long = -1
        Public Property Agent_Category_2 As String = ""

        Public Property Agent_Category_3_ID As Long = -1
        Public Property Agent_Category_3 As String = ""

        Public Property Agent_Category_4_ID As Long = -1
        Public Property Agent_Category_4 As String = ""

        Public Property Agent_Category_5_ID As Long = -1
        Public Property Agent_Category_5 As String = ""

        Public Property Agent_Category_6_ID As Long = -1
        Public Property Agent_Category_6 As String = ""

        Public Property Agent_Category_7_ID As Long = -1
        Public Property Agent_Category_7 As String = ""

        Public Property Agent_Category_8_ID As Long = -1
        Public Property Agent_Category_8 As String = ""

        Public Property Agent_Category_9_ID As Long = -1
        Public Property Agent_Category_9 As String = ""

        Public Property Agent_Category_10_ID As Long = -1
        Public Property Agent_Category_10 As String = ""

        ''' <summary>
        ''' Only the first Association_Category pair has a CustomerNumber property; pairs 2 to 10
        ''' have just an ID and text.
        ''' </summary>
        Public Property Association_Category_1_ID As Long = -1
        Public Property Association_Category_1 As String = ""
        Public Property Association_Category_1_CustomerNumber As String = ""

        Public Property Association_Category_2_ID As Long = -1
        Public Property Association_Category_2 As String = ""

        Public Property Association_Category_3_ID As Long = -1
        Public Property Association_Category_3 As String = ""

        Public Property Association_Category_4_ID As Long = -1
        Public Property Association_Category_4 As String = ""

        Public Property Association_Category_5_ID As Long = -1
        Public Property Association_Category_5 As String = ""

        Public Property Association_Category_6_ID As Long = -1
        Public Property Association_Category_6 As String = ""

        Public Property Association_Category_7_ID As Long = -1
        Public Property Association_Category_7 As String = ""

        Public Property Association_Category_8_ID As Long = -1
        Public Property Association_Category_8 As String = ""

        Public Property Association_Category_9_ID As Long = -1
        Public Property Association_Category_9 As String = ""

        Public Property Association_Category_10_ID As Long = -1
        Public Property Association_Category_10 As String = ""

        Public Property Trade As String = ""
        ''' <summary>
        ''' OpeningDate is a free String with no enforced format, unlike LastMoreContact, which uses
        ''' clsCSDate.
        ''' </summary>
        Public Property OpeningDate As String = ""
        ''' <summary>
        ''' The SalesArea values default to 0, not -1, so an unset area cannot be told apart from a
        ''' real zero.
        ''' </summary>
        Public Property SalesArea As Long = 0
        Public Property SalesAreaCovered As Long = 0
        Public Property SalesAreaOther1 As Long = 0
        Public Property SalesAreaOther2 As Long = 0

        Public Property MainType As String = ""

        ''' <summary>
        ''' The Decimal amounts also default to 0, so an unassigned amount reads as zero.
        ''' </summary>
        Public Property AgencyProvision_PY2 As Decimal = 0
        Public Property AgencyProvision_PY1 As Decimal = 0
        Public Property AgencyProvision_CY As Decimal = 0

        Public Property Sales_PY2 As Decimal = 0
        Public Property Sales_PY1 As Decimal = 0
        Public Property Sales_CY As Decimal = 0

        ''' <summary>
        ''' "As New" gives each instance its own clsCSDate at construction, so the property is not
        ''' Nothing until a caller replaces it.
        ''' </summary>
        Public Property LastMoreContact As New clsCSDate

    End Class

End Namespace

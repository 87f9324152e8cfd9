Partial Public Class CSStructure

    ''' <summary>
    ''' Initial values of new records: the key of a record not yet saved and an empty text.
    ''' </summary>
    Public Const cNewRecord As Long = -1
    Public Const cEmpty As String = ""

    ''' <summary>
    ''' A record stored in one table: its key and the table and key column names.
    ''' </summary>
    Public Interface iDatabaseItem
        Property IdKey As Long
        ReadOnly Property dbTableName As String
        ReadOnly Property dbPrimaryFieldName As String
    End Interface

    ''' <summary>
    ''' Table and key column names of a record.
    ''' </summary>
    Public Interface iTableSettings
        ReadOnly Property TableName As String
        ReadOnly Property PrimaryFieldName As String
    End Interface

    ''' <summary>
    ''' Key and match code of a main record.
    ''' </summary>
    Public Interface iMainInfo
        Property IdKey As Long
        Property MatchCode As String
    End Interface

    ''' <summary>
    ''' The customer an entry belongs to.
    ''' </summary>
    Public Interface iMain_Customer
        Property Main_IdKey As Long
        Property Main_MatchCode As String
    End Interface

    ''' <summary>
    ''' The three values a briefcase entry hands on: file id, name and type.
    ''' </summary>
    Public Interface iBriefCase
        Property FileID As Long
        Property FileName As String
        Property FileType As String
    End Interface

    ''' <summary>
    ''' A file in a briefcase with the record it belongs to.
    ''' </summary>
    Public Interface iBriefcaseFile
        Property IdKey As Long
        Property FolderIdKey As Long?
        Property EventIdKey As Long?
        Property DocumentIdKey As Long?
        Property InwardGoodsMovementIdKey As Long?
        Property AgreementIdKey As Long?
        Property BankConnectionIdKey As Long?
        Property TicketSubTxtIdKey As Long?
        Property FileName As String
        Property FileSize As Long
        Property File As Byte()
        Property Preview As Byte()
        Property FileType As String
        Property LastOpenDate As String
        Property LastOpenMainIdKey As Long
        Property LastOpenMatchcode As String
        Property AccessType As enumBriefcaseFileAccessType
        Property Access As String
        Property isMove As Boolean
        Property clsSaveInfo As clsSaveInfo
    End Interface

    ''' <summary>
    ''' A colour of the shop designer, kept as ARGB so that it can be serialized.
    ''' </summary>
    <Serializable>
    Public Class CSColor
        Implements ICloneable

        Public Property A As Byte
        Public Property R As Byte
        Public Property G As Byte
        Public Property B As Byte

        Public Sub New()
        End Sub

        Public Sub New(value As System.Drawing.Color)
            Color = value
        End Sub

        <XmlIgnore>
        Public Property Color As System.Drawing.Color
            Get
                Return System.Drawing.Color.FromArgb(A, R, G, B)
            End Get
            Set(value As System.Drawing.Color)
                A = value.A
                R = value.R
                G = value.G
                B = value.B
            End Set
        End Property

        Public Function Clone() As Object Implements ICloneable.Clone
            Return New CSColor With {.A = A, .R = R, .G = G, .B = B}
        End Function
    End Class

    ''' <summary>
    ''' Corner radii of a shop designer element in pixels.
    ''' </summary>
    <Serializable>
    Public Structure Radius
        Public TopLeft As Integer
        Public TopRight As Integer
        Public BottomRight As Integer
        Public BottomLeft As Integer
    End Structure

End Class

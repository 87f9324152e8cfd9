' Declares the bindable settings of a WPF text box user control: an enum of input kinds and a set
' of dependency properties, each paired with a CLR wrapper property. Every wrapper reads through
' GetValue and writes through the inherited _SetValue, passing its DependencyProperty, the name it
' was registered under and Nothing. Registration supplies no metadata, so each property starts at
' its type's default: False, 0, or None for the enum.
Imports System.Windows
Imports System.Windows.Controls

Imports JalraTor.Controls.GroundControls.WPF.GlobalClasses

Partial Public Class CSTextBox : Inherits clsBaseUserControl

#Region " Section:   Eigenschafts-Deklarationen "

    ''' <summary>
    ''' Every member has an explicit number, so reordering the lines keeps the stored values, and
    ''' the numbering is not contiguous. Volume and Volume_meter share 23, and Dimensions and
    ''' Dimensions_meter share 25, so each pair compares equal and converting such a value back to
    ''' its name yields only one of the two names.
    ''' </summary>
    Public Enum enumTextboxArt
        None = 0
        Normal = 1
        Memo = 2

        Numeric = 3
        Number = 4

        Mail = 5
        Url = 6
        Phone = 7
        File = 8

        Search = 9

        Percent_Allowance = 10
        Percent_Provision = 11
        Percent_SalesTax = 12
        Percent_Addition = 13

        Lot = 20
        Currency_Euro = 21  'AGr
        Weight = 22  'kg
        Volume = 23
        Volume_meter = 23
        ''' <summary>
        ''' These two sit with the volume kinds by position but take 51 and 52, outside the 20 to 27
        ''' range used by the other unit kinds.
        ''' </summary>
        Volume_centimeter = 51  'ccm
        Volume_millimeter = 52  'cmm
        Currency_Dollar = 24 'doll
        Dimensions = 25
        Dimensions_meter = 25
        Dimensions_centimeter = 26  'cm
        Dimensions_millimeter = 27  'mm

        IBAN = 31
        Alpha = 41

        ErrorMsg = 101
        ErrorInfo = 102
    End Enum

    Public Property SelectionBox As Boolean
        Get
            ' GetValue returns Object, which is converted implicitly to Boolean here; when the
            ' property was never set, it reads False.
            Return GetValue(SelectionBoxProperty)
        End Get
        Set(value As Boolean)
            ' The name string matches the name passed to Register for SelectionBoxProperty.
            _SetValue(SelectionBoxProperty, value, "SelectionBox", Nothing)
        End Set
    End Property
    ''' <summary>
    ''' Registered with CSTextBox as owner and without PropertyMetadata, so no change callback or
    ''' coercion runs when the value changes.
    ''' </summary>
    Public Shared Property SelectionBoxProperty As DependencyProperty = _
          DependencyProperty.Register("SelectionBox", GetType(Boolean), GetType(CSTextBox))

    Public Property SelectionBoxOnly As Boolean
        Get
            Return GetValue(SelectionBoxOnlyProperty)
        End Get
        Set(value As Boolean)
            _SetValue(SelectionBoxOnlyProperty, value, "SelectionBoxOnly", Nothing)
        End Set
    End Property
    Public Shared Property SelectionBoxOnlyProperty As DependencyProperty = _
          DependencyProperty.Register("SelectionBoxOnly", GetType(Boolean), GetType(CSTextBox))

    Public Property ShowInfo As Boolean
        Get
            Return GetValue(ShowInfoProperty)
        End Get
        Set(value As Boolean)
            _SetValue(ShowInfoProperty, value, "ShowInfo", Nothing)
        End Set
    End Property
    Public Shared Property ShowInfoProperty As DependencyProperty = _
          DependencyProperty.Register("ShowInfo", GetType(Boolean), GetType(CSTextBox))

    Public Property GotoX As Boolean
        Get
            Return GetValue(GotoXProperty)
        End Get
        Set(value As Boolean)
            _SetValue(GotoXProperty, value, "GotoX", Nothing)
        End Set
    End Property
    Public Shared Property GotoXProperty As DependencyProperty = _
          DependencyProperty.Register("GotoX", GetType(Boolean), GetType(CSTextBox))

    Public Property IsAdditionField As Boolean
        Get
            Return GetValue(IsAdditionFieldProperty)
        End Get
        Set(value As Boolean)
            _SetValue(IsAdditionFieldProperty, value, "IsAdditionField", Nothing)
        End Set
    End Property
    Public Shared Property IsAdditionFieldProperty As DependencyProperty = _
          DependencyProperty.Register("IsAdditionField", GetType(Boolean), GetType(CSTextBox))

    ''' <summary>
    ''' The Category attribute groups this property under the given heading in designer property
    ''' grids; only the numeric bounds, SalesTax and GrossInputAllowed carry it.
    ''' </summary>
    <System.ComponentModel.Category("JalraTor")>
    Public Property MinNumericValue As Int64
        Get
            ' Both numeric bounds read 0 when unset, so by default minimum and maximum are equal.
            Return GetValue(MinNumericValueProperty)
        End Get
        Set(value As Int64)
            ' Because the parameter is Int64, the boxed value matches the registered type; WPF
            ' rejects a value of another type, such as a boxed Integer, passed directly to
            ' SetValue.
            _SetValue(MinNumericValueProperty, value, "MinNumericValue", Nothing)
        End Set
    End Property
    Public Shared Property MinNumericValueProperty As DependencyProperty = _
          DependencyProperty.Register("MinNumericValue", GetType(Int64), GetType(CSTextBox))

    <System.ComponentModel.Category("JalraTor")>
    Public Property MaxNumericValue As Int64
        Get
            Return GetValue(MaxNumericValueProperty)
        End Get
        Set(value As Int64)
            _SetValue(MaxNumericValueProperty, value, "MaxNumericValue", Nothing)
        End Set
    End Property
    Public Shared Property MaxNumericValueProperty As DependencyProperty = _
          DependencyProperty.Register("MaxNumericValue", GetType(Int64), GetType(CSTextBox))

    Public Property TextBoxArt As enumTextboxArt
        Get
            ' When unset, this reads None, the enum member numbered 0.
            Return GetValue(TextBoxArtProperty)
        End Get
        Set(value As enumTextboxArt)
            _SetValue(TextBoxArtProperty, value, "TextBoxArt", Nothing)
        End Set
    End Property
    Public Shared Property TextBoxArtProperty As DependencyProperty = _
          DependencyProperty.Register("TextBoxArt", GetType(enumTextboxArt), GetType(CSTextBox))

    Public Property ManualEmpty As Boolean
        Get
            Return GetValue(ManualEmptyProperty)
        End Get
        Private Set(value As Boolean)
            _SetValue(ManualEmptyProperty, value, "ManualEmpty", Nothing)
        End Set
    End Property
    Public Shared Property ManualEmptyProperty As DependencyProperty = _
          DependencyProperty.Register("ManualEmpty", GetType(Boolean), GetType(CSTextBox))

    <System.ComponentModel.Category("JalraTor")>
    Public Property SalesTax As Decimal
        Private Get
            Return GetValue(SalesTaxProperty)
        End Get
        Set(value As Decimal)
            _SetValue(SalesTaxProperty, value, "SalesTax", Nothing)
        End Set
    End Property
    Public Shared Property SalesTaxProperty As DependencyProperty = _
          DependencyProperty.Register("SalesTax", GetType(Decimal), GetType(CSTextBox))

    <System.ComponentModel.Category("JalraTor")>
    Public Property GrossInputAllowed As Boolean
        Get
            Return GetValue(GrossInputAllowedProperty)
        End Get
        Set(value As Boolean)
            _SetValue(GrossInputAllowedProperty, value, "GrossInputAllowed", Nothing)
        End Set
    End Property
    Public Shared Property GrossInputAllowedProperty As DependencyProperty = _
          DependencyProperty.Register("GrossInputAllowed", GetType(Boolean), GetType(CSTextBox))

#End Region

End Class

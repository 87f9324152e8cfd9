' Holds the German default captions for a list view's context menu as plain string properties:
' reload, removing the sort order, several column-restore actions, export to Excel or to text, and
' deleting an entry. The constructor fills every caption with its default. Callers may then
' overwrite any of them, and no property checks or changes its value. The class is serializable
' and uses an expandable converter, so an instance can be stored and edited as a collapsible
' nested node in a property grid, with ToString giving the summary shown beside the collapsed
' node.
#Region "Imports"

Imports System.ComponentModel

#End Region

<Serializable>
<TypeConverter(GetType(ExpandableObjectConverter))>
Public Class ListViewLanguage_MenuHeader

    ''' <summary>
    ''' Most defaults go through the overridable property setters, so an override in a derived class
    ''' runs before that class's own constructor body. The export-to-text caption is written
    ''' straight to its backing field and skips any such override.
    ''' </summary>
    Sub New()
        Header_Reload = "Neuladen"
        Header_RemoveOrder = "Sortierung aufheben"
        Header_RestoreStandard = "Standard-Anzeige wiederherstellen"
        Header_RestoreAutoSize = "Spaltenbreiten automatisch festlegen"
        Header_RestoreSingleItem = "Einzelne Spalte wiederherstellen"
        Header_RestoreAdvanced = "Spalten anpassen"
        Header_ExportToExcel = "An Microsoft Excel übergeben"
        _Header_ExportToText = "Als Text exportieren"
        _Delete = "Eintrag löschen"
    End Sub

    ''' <summary>
    ''' Gibt die Einträge zum Wiederherstellen der Anzeige zurück
    ''' </summary>
    Public Overrides Function ToString() As String
        ' With the defaults this yields "Standard-Anzeige wiederherstellen ° Einzelne Spalte
        ' wiederherstellen". The fields are read directly, so an overridden getter does not change
        ' the summary, and a caption set to Nothing leaves its slot empty.
        Return $"{_Header_RestoreStandard} ° {_Header_RestoreSingleItem}"
    End Function

#Region "MenuHeader"

    Private _Header_Reload As String
    <Category("MenuHeader_Reload")>
    <Description("")>
    Public Overridable Property Header_Reload() As String
        Get
            Return _Header_Reload
        End Get
        Set(value As String)
            _Header_Reload = value
        End Set
    End Property

    Private _Header_RemoveOrder As String
    ''' <summary>
    ''' A property grid groups properties by matching category string, so this caption appears under
    ''' the same heading as the restore-standard caption.
    ''' </summary>
    <Category("MenuHeader_RestoreStandard")>
    <Description("")>
    Public Overridable Property Header_RemoveOrder() As String
        Get
            Return _Header_RemoveOrder
        End Get
        Set(value As String)
            _Header_RemoveOrder = value
        End Set
    End Property

    Private _Header_RestoreStandard As String
    <Category("MenuHeader_RestoreStandard")>
    <Description("")>
    Public Overridable Property Header_RestoreStandard() As String
        Get
            Return _Header_RestoreStandard
        End Get
        Set(value As String)
            _Header_RestoreStandard = value
        End Set
    End Property

    Private _Header_RestoreAutoSize As String
    <Category("MenuHeader_RestoreAutoSize")>
    <Description("")>
    Public Overridable Property Header_RestoreAutoSize() As String
        Get
            Return _Header_RestoreAutoSize
        End Get
        Set(value As String)
            _Header_RestoreAutoSize = value
        End Set
    End Property

    Private _Header_RestoreSingleItem As String
    <Category("MenuHeader_RestoreSingleItem")>
    <Description("")>
    Public Overridable Property Header_RestoreSingleItem() As String
        Get
            Return _Header_RestoreSingleItem
        End Get
        Set(value As String)
            _Header_RestoreSingleItem = value
        End Set
    End Property

    Private _Header_RestoreAdvanced As String
    <Category("MenuHeader_RestoreAdvanced")>
    <Description("")>
    Public Overridable Property Header_RestoreAdvanced() As String
        Get
            Return _Header_RestoreAdvanced
        End Get
        Set(value As String)
            _Header_RestoreAdvanced = value
        End Set
    End Property

    Private _Header_ExportToExcel As String
    ''' <summary>
    ''' This caption and the export-to-text caption share the restore-advanced heading in a property
    ''' grid.
    ''' </summary>
    <Category("MenuHeader_RestoreAdvanced")>
    <Description("")>
    Public Overridable Property Header_ExportToExcel() As String
        Get
            Return _Header_ExportToExcel
        End Get
        Set(value As String)
            _Header_ExportToExcel = value
        End Set
    End Property

    Private _Header_ExportToText As String
    <Category("MenuHeader_RestoreAdvanced")>
    <Description("")>
    Public Overridable Property Header_ExportToText() As String
        Get
            Return _Header_ExportToText
        End Get
        Set(value As String)
            _Header_ExportToText = value
        End Set
    End Property

    Private __Delete As String
    <Category("Menu_Delete")>
    <Description("")>
    Public Overridable Property _Delete As String
        Get
            Return __Delete
        End Get
        Set(value As String)
            __Delete = value
        End Set
    End Property
#End Region

End Class

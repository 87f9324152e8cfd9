Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO
Imports System.ComponentModel

Partial Class LanguageOptions
    ' No language class overrides these properties, so they are not Overridable: Mono gives a class at most 32,768 virtual slots.
    Implements iLanguage_KanBan

#Region "Messages"
    ''' <summary>
    ''' Every string property in this region is auto-implemented, so it holds Nothing until a setter
    ''' or a loaded language file supplies text. VB names the hidden backing field with a leading
    ''' underscore, and BinaryFormatter stores it under that name, so renaming the property also
    ''' changes the member name that language files are written with. CategoryAttribute groups the
    ''' property in a property grid, and DescriptionAttribute supplies the help text shown for it.
    ''' </summary>
    <CategoryAttribute("Messages"), _
    DescriptionAttribute("Hier geben Sie die Nachricht ein für das Deaktivieren einer Stammsatz-Type, bei denen bereits Datensätze bei Kunden hinterlegt wurden.")> _
    Property Message_CheckChangeForRecordAssociatedWithCustomer As String

    ''' <summary>
    ''' This follows the same pattern as the customer text above, but with distributors as the kind
    ''' of record owner. The remaining properties down to the article text differ only in that
    ''' owner, so a caller picks the property that matches where existing records were found.
    ''' </summary>
    <CategoryAttribute("Messages"), _
    DescriptionAttribute("Hier geben Sie die Nachricht ein für das Deaktivieren einer Stammsatz-Type, bei denen bereits Datensätze bei Lieferanten hinterlegt wurden.")> _
    Property Message_CheckChangeForRecordAssociatedWithDistributor As String

    <CategoryAttribute("Messages"), _
    DescriptionAttribute("Hier geben Sie die Nachricht ein für das Deaktivieren einer Stammsatz-Type, bei denen bereits Datensätze bei Vertretern hinterlegt wurden.")> _
    Property Message_CheckChangeForRecordAssociatedWithAgent As String

    <CategoryAttribute("Messages"), _
    DescriptionAttribute("Hier geben Sie die Nachricht ein für das Deaktivieren einer Stammsatz-Type, bei denen bereits Datensätze bei Verbänden hinterlegt wurden.")> _
    Property Message_CheckChangeForRecordAssociatedWithAssociation As String

  <CategoryAttribute("Messages"), _
  DescriptionAttribute("Hier geben Sie die Nachricht ein für das Deaktivieren einer Stammsatz-Type, bei denen bereits Datensätze bei Mitarbeiter hinterlegt wurden.")> _
  Property Message_CheckChangeForRecordAssociatedWithUser As String

  <CategoryAttribute("Messages"), _
  DescriptionAttribute("Hier geben Sie die Nachricht ein für das Deaktivieren einer Stammsatz-Type, bei denen bereits Datensätze bei Herstellern hinterlegt wurden.")> _
  Property Message_CheckChangeForRecordAssociatedWithProducer As String

  <CategoryAttribute("Messages"), _
  DescriptionAttribute("Hier geben Sie die Nachricht ein für das Deaktivieren einer Stammsatz-Type, bei denen bereits Datensätze bei Objekten hinterlegt wurden.")> _
  Property Message_CheckChangeForRecordAssociatedWithObject As String

  ''' <summary>
  ''' This is the last of the per-owner deactivation texts. Each property is stored and returned
  ''' unchanged, so any wording that depends on the owner must already be in the translated string.
  ''' </summary>
  <CategoryAttribute("Messages"), _
  DescriptionAttribute("Hier geben Sie die Nachricht ein für das Deaktivieren einer Stammsatz-Type, bei denen bereits Datensätze bei Artikeln hinterlegt wurden.")> _
  Property Message_CheckChangeForRecordAssociatedWithArticle As String

    ''' <summary>
    ''' This property is a single template for a message box about a document link. The text is kept
    ''' exactly as entered, and nothing in this class inserts values into it.
    ''' </summary>
    <CategoryAttribute("Messages"), _
      DescriptionAttribute("Hier geben Sie die Nachricht einer Message-Box für die 'Dokument-Verknüpfung - bestehendes Dokument entfernen oder ein anderes hinterlegen' an.")> _
      Property MessageBox_DocumentLinking_EditDeleteCancel As String

    ''' <summary>
    ''' The description tells translators which tokens they may use: #return# for a line break, plus
    ''' tokens for the customer match code, the document number, the document sum and the previous
    ''' print date. The property stores the template verbatim, so each token must keep the exact
    ''' spelling that the code filling it in looks for.
    ''' </summary>
    <CategoryAttribute("Messages"), _
     DescriptionAttribute("Hier geben Sie die Nachricht einer Message-Box für die Abfrage zum Setzen eines Druckdatums ein. (#return# für Umbruch, #MatchCod#e für Kunde Matchcode, #BelegNummer# für Belegnummer, #BelegSumme# für Beleg-Summe, #DruckDatum# für bisheriges Druckdatum)")> _
   Property MessageBoxReport_SetImPrintDate_Single As String

    ''' <summary>
    ''' This cumulative variant of the print-date prompt offers only a count token and #return#. It
    ''' therefore carries no per-document details such as the number or sum used in the
    ''' single-document text.
    ''' </summary>
    <CategoryAttribute("Messages"), _
     DescriptionAttribute("Hier geben Sie die Nachricht einer Message-Box für die Abfrage zum Setzen eines Druckdatums ein. (#return# für Umbruch, #AnzahlDs#e für Anzahl der gedruckten Belege)")> _
  Property MessageBoxReport_SetImPrintDate_Cumulative As String

  ''' <summary>
  ''' This has the same shape as the cumulative print-date prompt, with a count token and #return#,
  ''' but it asks about a marking date for output records.
  ''' </summary>
  <CategoryAttribute("Messages"), _
     DescriptionAttribute("Hier geben Sie die Nachricht einer Message-Box für die Abfrage zum Setzen eines Kennzeichnungsdatums ein. (#return# für Umbruch, #AnzahlDs#e für Anzahl der ausgegebenen Datensätze)")> _
  Property MessageBoxReport_SetLabeledDate_Cumulative As String

  ''' <summary>
  ''' The description lists only #return#, so this text carries no values. It is a fixed warning
  ''' that the entered write-off amount is larger than the remaining sum.
  ''' </summary>
  <CategoryAttribute("Messages"), _
     DescriptionAttribute("Hier geben Sie die Nachricht einer Message-Box für die Eingabe einer Ausbuchungssumme welche höher als die Restsumme ist ein. (#return# für Umbruch)")> _
  Property MessageBox_InvalidAdjustSum As String

  ''' <summary>
  ''' The description lists only #return# for this invalid-date message, so the text takes no
  ''' inserted value.
  ''' </summary>
  <CategoryAttribute("Messages"), _
     DescriptionAttribute("Hier geben Sie die Nachricht einer Message-Box für die Eingabe eines ungültigen Datums ein. (#return# für Umbruch)")> _
  Property MessageBox_InvalidDate As String

    ''' <summary>
    ''' The description lists no placeholders here, so the stored text is shown exactly as entered.
    ''' </summary>
    <CategoryAttribute("Messages"), _
  DescriptionAttribute("Hier geben Sie die Nachricht einer Message-Box für einen Mailversuch ohne gültige hinterlegte Mailadresse")> _
  Property msg_NoMailAddress As String

  ''' <summary>
  ''' This has the same token set as the cumulative prompts: #return# and a count token, here for
  ''' the number of dunned documents.
  ''' </summary>
  <CategoryAttribute("Messages"), _
     DescriptionAttribute("Hier geben Sie die Nachricht einer Message-Box für die Abfrage zum Setzen eines Mahnstatus ein. (#return# für Umbruch, #AnzahlDs#e für Anzahl der gemahnten Belege)")> _
 Property MessageBoxReport_SetDunningState As String

  ''' <summary>
  ''' This is a fixed text with no tokens. It tells the user that the chosen menu item is available
  ''' only to users with administration rights.
  ''' </summary>
  <CategoryAttribute("Messages"), _
    DescriptionAttribute("Hier geben Sie die Nachricht einer Message-Box für die Information, dass der ausgewählte Programmpunkt nur für Nutzer mit Administrationsrechten zur Verfügung steht")> _
    Property msg_OnlyForAdmin As String
#End Region

#Region "MessagesData"
    ''' <summary>
    ''' This region holds short status texts for data operations such as searching, loading, saving
    ''' and deleting. They are auto-implemented like the messages above and are grouped under their
    ''' own "MessagesData" category.
    ''' </summary>
    <CategoryAttribute("MessagesData"), _
         DescriptionAttribute("Hier geben Sie die Nachricht für 'suche und hole Daten' ein.")> _
     Property Message_Searching As String

    <CategoryAttribute("MessagesData"), _
         DescriptionAttribute("Hier geben Sie die Nachricht für 'lade aktuellen Datensatz' ein.")> _
        Property Message_SearchingActiveRecord As String

    <CategoryAttribute("MessagesData"), _
         DescriptionAttribute("Hier geben Sie die Nachricht für 'lade Daten' ein.")> _
        Property Message_Loading As String

    <CategoryAttribute("MessagesData"), _
         DescriptionAttribute("Hier geben Sie die Nachricht für 'speicher Datensatz' ein.")> _
        Property Message_Saving As String

    <CategoryAttribute("MessagesData"), _
         DescriptionAttribute("Hier geben Sie die Nachricht für 'warten' ein.")> _
        Property Message_Waiting As String

    <CategoryAttribute("MessagesData"), _
         DescriptionAttribute("Hier geben Sie die Nachricht für 'lösche Datensatz' ein.")> _
        Property Message_Delete As String

    ''' <summary>
    ''' This text and the next one cover the two checks made around a save or delete: one looks for
    ''' a matching record and the other for a record deleted in parallel.
    ''' </summary>
    <CategoryAttribute("MessagesData"), _
         DescriptionAttribute("Hier geben Sie die Nachricht für 'prüfe auf gleiche Datensätze' ein.")> _
        Property Message_CheckIfRecordExist As String

    <CategoryAttribute("MessagesData"), _
         DescriptionAttribute("Hier geben Sie die Nachricht für 'prüfe auf parallele Löschung' ein.")> _
        Property Message_CheckIfRecordDelete As String

    ''' <summary>
    ''' Although it sits in this region, CategoryAttribute lists it under "Messages" in a property
    ''' grid. Its description is built from two literals joined by ControlChars.NewLine, so the help
    ''' text appears on two lines. DesignerSerializationVisibility affects only designer code
    ''' generation, not the BinaryFormatter file read by Load.
    ''' </summary>
    <CategoryAttribute("Messages"), _
         DescriptionAttribute("Hier geben Sie die Nachricht für 'Passwort-Wiederholung stimmt nicht überein' ein." & ControlChars.NewLine & _
                              "Platzhalter #return# - für Umbruch"), _
         DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)> _
        Property msg_checkPasswordRepeat_Unlike As String
#End Region

#Region "UserName"
    ''' <summary>
    ''' This text is shown in place of a user name when none is known, and it holds Nothing until it
    ''' is set.
    ''' </summary>
    <CategoryAttribute("UserName"), DescriptionAttribute("Hier geben Sie die Bezeichnung für 'Unbekannter Benutzer' ein.")> _
    Property Username_UnknownUserName As String
#End Region

#Region "DbSyncStatus"
    ''' <summary>
    ''' The DbSyncStatus texts come in pairs for each operation: a text while it is in progress and
    ''' a text once it is done. The pairs cover checking and syncing tables, creating and deleting
    ''' indexes, and creating and deleting procedures.
    ''' </summary>
    <CategoryAttribute("DbSyncStatus"), _
     DescriptionAttribute("Hier geben Sie den Status 'Prüfe Tabelle' ein.")> _
        Property DbSyncStat_CheckingTable As String

    <CategoryAttribute("DbSyncStatus"), _
         DescriptionAttribute("Hier geben Sie den Status 'Tabelle geprüft' ein.")> _
        Property DbSyncStat_TableChecked As String

    ''' <summary>
    ''' This begins the index pair, with the creating text here and its done counterpart next.
    ''' </summary>
    <CategoryAttribute("DbSyncStatus"), _
         DescriptionAttribute("Hier geben Sie den Status 'Erstelle Index' ein.")> _
        Property DbSyncStat_CreatingIndex As String

    <CategoryAttribute("DbSyncStatus"), _
         DescriptionAttribute("Hier geben Sie den Status 'Index erstellt' ein.")> _
        Property DbSyncStat_IndexCreated As String

    ''' <summary>
    ''' This begins the table-sync pair, with the syncing text here and the synced text next.
    ''' </summary>
    <CategoryAttribute("DbSyncStatus"), _
         DescriptionAttribute("Hier geben Sie den Status 'Gleiche Tabelle ab' ein.")> _
        Property DbSyncStat_SyncingTable As String

    <CategoryAttribute("DbSyncStatus"), _
         DescriptionAttribute("Hier geben Sie den Status 'Tabelle abgeglichen' ein.")> _
        Property DbSyncStat_TableSynced As String

    ''' <summary>
    ''' This begins the index-deletion pair, the counterpart of the creation texts above.
    ''' </summary>
    <CategoryAttribute("DbSyncStatus"), _
         DescriptionAttribute("Hier geben Sie den Status 'Lösche Index' ein.")> _
        Property DbSyncStat_DeletingIndex As String

    <CategoryAttribute("DbSyncStatus"), _
         DescriptionAttribute("Hier geben Sie den Status 'Index gelöscht' ein.")> _
        Property DbSyncStat_IndexDeleted As String

    ''' <summary>
    ''' This begins the procedure pair, with the creating text here and the created text next.
    ''' </summary>
    <CategoryAttribute("DbSyncStatus"), _
         DescriptionAttribute("Hier geben Sie den Status 'Erstelle Prozedur' ein.")> _
        Property DbSyncStat_CreatingProcedure As String

    <CategoryAttribute("DbSyncStatus"), _
         DescriptionAttribute("Hier geben Sie den Status 'Prozedur erstellt' ein.")> _
        Property DbSyncStat_ProcedureCreated As String

    ''' <summary>
    ''' This begins the last pair, for deleting a procedure, and the done text follows.
    ''' </summary>
    <CategoryAttribute("DbSyncStatus"), _
         DescriptionAttribute("Hier geben Sie den Status 'Lösche Prozedur' ein.")> _
        Property DbSyncStat_DeletingProcedure As String

    <CategoryAttribute("DbSyncStatus"), _
         DescriptionAttribute("Hier geben Sie den Status 'Prozedur gelöscht' ein.")> _
        Property DbSyncStat_ProcedureDeleted As String
#End Region

    ''' <summary>
    ''' Load rebuilds a complete LanguageOptions object from a file written with BinaryFormatter.
    ''' The type checks are done by LanguageBinder.
    ''' </summary>
    Public Shared Function Load(ByVal LanguagePfad As String) As LanguageOptions
        ' A missing path returns Nothing without throwing, so callers must test the result. If the
        ' file disappears between this check and File.Open, the open throws FileNotFoundException
        ' instead.
        If File.Exists(LanguagePfad) Then
            ' BinaryFormatter restores the fields directly from the stream and runs no property
            ' setters, so any logic placed in a setter is skipped during loading.
            Dim Frmt As New BinaryFormatter
            ' The binder must be set before Deserialize. Each type name the formatter passes to it
            ' goes through LanguageBinder, and a rejected name aborts the whole load with a
            ' SerializationException.
            Frmt.Binder = New LanguageBinder
            ' File.Open with only a FileMode asks for read and write access and no sharing, so the
            ' file must be writable and stays locked against other openers while it is read. The
            ' Using block closes the stream on a normal return and when Deserialize throws.
            Using Strm As Stream = File.Open(LanguagePfad, FileMode.Open)
                ' The Return inside Using still disposes the stream. DirectCast throws
                ' InvalidCastException if the root object is any other type the binder allows, for
                ' example a lone String saved to the file.
                Return DirectCast(Frmt.Deserialize(Strm), LanguageOptions)
            End Using
        End If
        ' This line is reached only when the file does not exist; every load that reads a file
        ' either returns an object or throws.
        Return Nothing
    End Function

    ''' <summary>
    ''' This binder is nested, private and NotInheritable, and it is used only by Load. It limits
    ''' deserialization to this assembly's types, primitives and strings.
    ''' </summary>
    Private NotInheritable Class LanguageBinder
        Inherits System.Runtime.Serialization.SerializationBinder

        ''' <summary>
        ''' BindToType receives the assembly name and the type name as written in the stream. It
        ''' must return the Type to create or throw, because any other result would leave that
        ''' object unresolved.
        ''' </summary>
        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            ' Joining the two names with ", " gives an assembly-qualified name. Passing False
            ' makes GetType return Nothing for an unknown name instead of throwing, so an unknown
            ' name falls through to the exception at the end.
            Dim Resolved As Type = Type.GetType(typeName & ", " & assemblyName, False)
            If Resolved IsNot Nothing Then
                ' For an array, the element type is checked. For example, "System.String[]" yields
                ' String and is accepted. Only one level is unwrapped, so for String()() the
                ' element is String(), which fails all three tests below and is rejected.
                Dim ElementType As Type = If(Resolved.IsArray, Resolved.GetElementType(), Resolved)
                ' A type is accepted in three cases: it is declared in the same assembly as
                ' LanguageOptions (including that assembly's enums), it is primitive (Boolean,
                ' Int32, Double, Char and so on), or it is String. Decimal and DateTime are not
                ' primitive by IsPrimitive, and framework generic collections come from another
                ' assembly, so all of these are rejected.
                If ElementType.Assembly Is GetType(LanguageOptions).Assembly OrElse ElementType.IsPrimitive OrElse ElementType Is GetType(String) Then
                    ' The method returns Resolved, not ElementType, so an accepted array is still
                    ' created as an array of the stored length.
                    Return Resolved
                End If
            End If
            ' Both an unresolvable name and a type that fails the checks end here. The exception
            ' message carries only the type name, not the assembly name.
            Throw New System.Runtime.Serialization.SerializationException(typeName)
        End Function
    End Class

#Region "CheckBox"
    ''' <summary>
    ''' Unlike the auto-implemented properties above, the CheckBox entries use explicit private
    ''' backing fields. The getter and setter pass the value through unchanged, so they behave the
    ''' same, but the serialized member name is the _Private field name.
    ''' </summary>
    <CategoryAttribute("CheckBox"), _
         DescriptionAttribute("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Report - Nachselektion der Datensätze' an.")> _
     Property CheckBox_AdditionalSelection_1Normal As String
        Get
            Return CheckBox_AdditionalSelection_1Normal_Private
        End Get
        Set(value As String)
            CheckBox_AdditionalSelection_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' A Dim at class level declares a Private field. BinaryFormatter stores the field under this
    ''' exact name, so renaming it changes the member name that existing language files were written
    ''' with.
    ''' </summary>
    Dim CheckBox_AdditionalSelection_1Normal_Private As String
    ''' <summary>
    ''' Each checkbox area has a pair of properties: a label ending in _1Normal and a tooltip ending
    ''' in _3ToolTipNormal. Each property reads and writes only its own field.
    ''' </summary>
    <CategoryAttribute("CheckBox"), _
         DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Report - Nachselektion der Datensätze' an.")> _
     Property CheckBox_AdditionalSelection_3ToolTipNormal As String
        Get
            Return CheckBox_AdditionalSelection_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBox_AdditionalSelection_3ToolTipNormal_Private = value
        End Set
    End Property
    Dim CheckBox_AdditionalSelection_3ToolTipNormal_Private As String


    ''' <summary>
    ''' This is the label for the standard-address checkbox, following the same label and field
    ''' pattern as the entries above.
    ''' </summary>
    <CategoryAttribute("CheckBox"), _
     DescriptionAttribute("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Standard-Adresse' an.")> _
     Property CheckBoxStandardAddress_1Normal As String
        Get
            Return CheckBoxStandardAddress_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxStandardAddress_1Normal_Private = value
        End Set
    End Property
    Dim CheckBoxStandardAddress_1Normal_Private As String
    <CategoryAttribute("CheckBox"), _
         DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Standard-Adresse' an.")> _
     Property CheckBoxStandardAddress_3ToolTipNormal As String
        Get
            Return CheckBoxStandardAddress_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxStandardAddress_3ToolTipNormal_Private = value
        End Set
    End Property
    Dim CheckBoxStandardAddress_3ToolTipNormal_Private As String


    ''' <summary>
    ''' This is the sales-tax calculation label. It has its own field, so changing it does not
    ''' affect the tooltip below.
    ''' </summary>
    <CategoryAttribute("CheckBox"), _
     DescriptionAttribute("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Mehrwertsteuer-Berechnung' an.")> _
     Property CheckBoxSalesTaxCalculate_1Normal As String
        Get
            Return CheckBoxSalesTaxCalculate_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSalesTaxCalculate_1Normal_Private = value
        End Set
    End Property
    Dim CheckBoxSalesTaxCalculate_1Normal_Private As String
    <CategoryAttribute("CheckBox"), _
         DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Mehrwertsteuer-Berechnung' an.")> _
     Property CheckBoxSalesTaxCalculate_3ToolTipNormal As String
        Get
            Return CheckBoxSalesTaxCalculate_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSalesTaxCalculate_3ToolTipNormal_Private = value
        End Set
    End Property
    Dim CheckBoxSalesTaxCalculate_3ToolTipNormal_Private As String


    ''' <summary>
    ''' This pair is for the dunning checkbox. Both values start as Nothing until they are set or
    ''' loaded.
    ''' </summary>
    <CategoryAttribute("CheckBox"), _
     DescriptionAttribute("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Mahnen' an.")> _
     Property CheckBoxDunningLetter_1Normal As String
        Get
            Return CheckBoxDunningLetter_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxDunningLetter_1Normal_Private = value
        End Set
    End Property
    Dim CheckBoxDunningLetter_1Normal_Private As String
    <CategoryAttribute("CheckBox"), _
         DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Mahnen' an.")> _
     Property CheckBoxDunningLetter_3ToolTipNormal As String
        Get
            Return CheckBoxDunningLetter_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxDunningLetter_3ToolTipNormal_Private = value
        End Set
    End Property
    Dim CheckBoxDunningLetter_3ToolTipNormal_Private As String

    ''' <summary>
    ''' This pair is for the product-listing checkbox, following the same pattern.
    ''' </summary>
    <CategoryAttribute("CheckBox"), _
     DescriptionAttribute("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Produktlistung' an.")> _
     Property CheckBoxProductListing_1Normal As String
        Get
            Return CheckBoxProductListing_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxProductListing_1Normal_Private = value
        End Set
    End Property
    Dim CheckBoxProductListing_1Normal_Private As String
    <CategoryAttribute("CheckBox"), _
         DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Produktlistung' an.")> _
     Property CheckBoxProductListing_3ToolTipNormal As String
        Get
            Return CheckBoxProductListing_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxProductListing_3ToolTipNormal_Private = value
        End Set
    End Property
    Dim CheckBoxProductListing_3ToolTipNormal_Private As String

    ''' <summary>
    ''' This is the customer-lock label. Its description words the area slightly differently from
    ''' the tooltip's, but both properties belong to the same checkbox pair.
    ''' </summary>
    <CategoryAttribute("CheckBox"), _
     DescriptionAttribute("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Kunde gesperrt' an.")> _
     Property CheckBoxCustomerLock_1Normal As String
        Get
            Return CheckBoxCustomerLock_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxCustomerLock_1Normal_Private = value
        End Set
    End Property
    Dim CheckBoxCustomerLock_1Normal_Private As String
    <CategoryAttribute("CheckBox"), _
         DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Kunden-Sperre' an.")> _
     Property CheckBoxCustomerLock_3ToolTipNormal As String
        Get
            Return CheckBoxCustomerLock_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxCustomerLock_3ToolTipNormal_Private = value
        End Set
    End Property
    Dim CheckBoxCustomerLock_3ToolTipNormal_Private As String

    ''' <summary>
    ''' This pair is the distributor-lock counterpart of the customer-lock pair above.
    ''' </summary>
    <CategoryAttribute("CheckBox"), _
     DescriptionAttribute("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Lieferant gesperrt' an.")> _
     Property CheckBoxDistributorLock_1Normal As String
        Get
            Return CheckBoxDistributorLock_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxDistributorLock_1Normal_Private = value
        End Set
    End Property
    Dim CheckBoxDistributorLock_1Normal_Private As String
    <CategoryAttribute("CheckBox"), _
         DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Lieferant-Sperre' an.")> _
     Property CheckBoxDistributorLock_3ToolTipNormal As String
        Get
            Return CheckBoxDistributorLock_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxDistributorLock_3ToolTipNormal_Private = value
        End Set
    End Property
    Dim CheckBoxDistributorLock_3ToolTipNormal_Private As String

    ''' <summary>
    ''' This pair is for the negation checkbox. Like every property here, it stores text only and
    ''' has no effect on any checkbox state.
    ''' </summary>
    <CategoryAttribute("CheckBox"), _
     DescriptionAttribute("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Negierung' an.")> _
     Property CheckBoxNegatived_1Normal As String
        Get
            Return CheckBoxNegatived_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxNegatived_1Normal_Private = value
        End Set
    End Property
    Dim CheckBoxNegatived_1Normal_Private As String
    <CategoryAttribute("CheckBox"), _
         DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Negierung' an.")> _
     Property CheckBoxNegatived_3ToolTipNormal As String
        Get
            Return CheckBoxNegatived_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxNegatived_3ToolTipNormal_Private = value
        End Set
    End Property
    Dim CheckBoxNegatived_3ToolTipNormal_Private As String


    ''' <summary>
    ''' This pair is for searching by the main Id.
    ''' </summary>
    <CategoryAttribute("CheckBox"), _
     DescriptionAttribute("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Haupt-Id' an.")> _
     Property CheckBoxSearchIdKey_1Normal As String
        Get
            Return CheckBoxSearchIdKey_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchIdKey_1Normal_Private = value
        End Set
    End Property
    Dim CheckBoxSearchIdKey_1Normal_Private As String
    <CategoryAttribute("CheckBox"), _
         DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Haupt-Id' an.")> _
     Property CheckBoxSearchIdKey_3ToolTipNormal As String
        Get
            Return CheckBoxSearchIdKey_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchIdKey_3ToolTipNormal_Private = value
        End Set
    End Property
    Dim CheckBoxSearchIdKey_3ToolTipNormal_Private As String


    ''' <summary>
    ''' This pair is for searching by match code.
    ''' </summary>
    <CategoryAttribute("CheckBox"), _
     DescriptionAttribute("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Matchcode' an.")> _
     Property CheckBoxSearchMatchCode_1Normal As String
        Get
            Return CheckBoxSearchMatchCode_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchMatchCode_1Normal_Private = value
        End Set
    End Property
    Dim CheckBoxSearchMatchCode_1Normal_Private As String
    <CategoryAttribute("CheckBox"), _
         DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Matchcode' an.")> _
     Property CheckBoxSearchMatchCode_3ToolTipNormal As String
        Get
            Return CheckBoxSearchMatchCode_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchMatchCode_3ToolTipNormal_Private = value
        End Set
    End Property
    Dim CheckBoxSearchMatchCode_3ToolTipNormal_Private As String


    ''' <summary>
    ''' The next three areas are search-by-description fields numbered 1 to 3, and each has its own
    ''' fields.
    ''' </summary>
    <CategoryAttribute("CheckBox"), _
     DescriptionAttribute("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Bezeichnung 1' an.")> _
     Property CheckBoxSearchCompany1_1Normal As String
        Get
            Return CheckBoxSearchCompany1_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchCompany1_1Normal_Private = value
        End Set
    End Property
    Dim CheckBoxSearchCompany1_1Normal_Private As String
    <CategoryAttribute("CheckBox"), _
         DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Bezeichnung 1' an.")> _
     Property CheckBoxSearchCompany1_3ToolTipNormal As String
        Get
            Return CheckBoxSearchCompany1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchCompany1_3ToolTipNormal_Private = value
        End Set
    End Property
    Dim CheckBoxSearchCompany1_3ToolTipNormal_Private As String

    <CategoryAttribute("CheckBox"), _
     DescriptionAttribute("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Bezeichnung 2' an.")> _
     Property CheckBoxSearchCompany2_1Normal As String
        Get
            Return CheckBoxSearchCompany2_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchCompany2_1Normal_Private = value
        End Set
    End Property
    Dim CheckBoxSearchCompany2_1Normal_Private As String
    <CategoryAttribute("CheckBox"), _
         DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Suche nach Bezeichnung 2' an.")> _
     Property CheckBoxSearchCompany2_3ToolTipNormal As String
        Get
            Return CheckBoxSearchCompany2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBoxSearchCompany2_3ToolTipNormal_Private = value
        End Set
    End Property
    Dim CheckBoxSearchCompany2_3ToolTipNormal_Private As String

    ''' <summary>
    ''' This is the label for the third description search. Its field is the last one declared in
    ''' the region.
    ''' </summary>
    <CategoryAttribute("CheckBox"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Suche nach Bezeichnung 3' an.")> _
    Property CheckBoxSearchCompany3_1Normal As String
        Get
            Return CheckBoxSearchCompany3_1Normal_Private
        End Get
        Set(value As String)
            CheckBoxSearchCompany3_1Normal_Private = value
        End Set
    End Property
    Dim CheckBoxSearchCompany3_1Normal_Private As String
#End Region

    End Class

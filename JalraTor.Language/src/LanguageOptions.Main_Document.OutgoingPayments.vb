Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "KanBan"
#Region " - - - Main Document - - - "

#Region " - - - Label - - - "
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Zahlungsausgangs-Summe' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/lbl_Main_Document_OutgoingPayments_Sum</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Zahlungsausgangs-Summe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_OutgoingPayments_Sum As Text
        Get
            ' Returns the stored instance itself, not a copy. The Content serialization attribute
            ' above depends on this: the designer serializer reads and writes the members of this
            ' object instead of swapping in a new one. Callers that edit the returned object
            ' change the caption for every later reader.
            Return _lbl_Main_Document_OutgoingPayments_Sum
        End Get
        Set(ByVal value As Text)
            ' A Nothing assignment is dropped here and the caption already held stays in place. A
            ' property grid or a loader that writes Nothing therefore cannot blank this label, and
            ' this setter offers no way to clear it. To change the caption, assign another Text
            ' instance.
            If Not value Is Nothing Then
                ' Text is a reference type, since it is compared with Is Nothing. This line
                ' therefore stores the caller's own instance, not a copy, and later edits made
                ' through the caller's reference also show up in this caption.
                _lbl_Main_Document_OutgoingPayments_Sum = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Skonto (%)' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/lbl_Main_Document_OutgoingPayments_CashDiscountPercent</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Skonto (%)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_OutgoingPayments_CashDiscountPercent As Text
        Get
            ' Returns the shared instance, so edits made through it are visible to every reader of
            ' this caption.
            Return _lbl_Main_Document_OutgoingPayments_CashDiscountPercent
        End Get
        Set(ByVal value As Text)
            ' Same rule as the other Text captions: Nothing is ignored and the previous value is
            ' kept. Only a non-null Text replaces the stored one.
            If Not value Is Nothing Then
                ' Stores the caller's instance by reference, so this caption and the caller share
                ' one Text object from here on.
                _lbl_Main_Document_OutgoingPayments_CashDiscountPercent = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Skonto-Summe' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/lbl_Main_Document_OutgoingPayments_CashDiscountSum</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Skonto-Summe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_OutgoingPayments_CashDiscountSum As Text
        Get
            Return _lbl_Main_Document_OutgoingPayments_CashDiscountSum
        End Get
        Set(ByVal value As Text)
            ' Nothing leaves the current Skonto sum caption untouched, so this setter cannot blank
            ' the label.
            If Not value Is Nothing Then
                ' The reference is stored as given, with no copy taken.
                _lbl_Main_Document_OutgoingPayments_CashDiscountSum = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Bemerkung / Nummer' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/lbl_Main_Document_OutgoingPayments_Comment</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Bemerkung / Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_OutgoingPayments_Comment As Text
        Get
            Return _lbl_Main_Document_OutgoingPayments_Comment
        End Get
        Set(ByVal value As Text)
            ' Ignores Nothing, so the current comment caption survives a null write from the
            ' property grid or a loader.
            If Not value Is Nothing Then
                ' Keeps the caller's instance; later changes to it appear here.
                _lbl_Main_Document_OutgoingPayments_Comment = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Zahlungsausgang per' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/lbl_Main_Document_OutgoingPayments_Per</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Zahlungsausgang per' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_OutgoingPayments_Per As Text
        Get
            Return _lbl_Main_Document_OutgoingPayments_Per
        End Get
        Set(ByVal value As Text)
            ' Nothing is skipped and the caption already set is kept.
            If Not value Is Nothing Then
                _lbl_Main_Document_OutgoingPayments_Per = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Ausgang über Bank' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/lbl_Main_Document_OutgoingPayments_PerBank</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Ausgang über Bank' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_OutgoingPayments_PerBank As Text
        Get
            Return _lbl_Main_Document_OutgoingPayments_PerBank
        End Get
        Set(ByVal value As Text)
            ' Only a non-null Text replaces the stored bank caption; Nothing changes nothing.
            If Not value Is Nothing Then
                _lbl_Main_Document_OutgoingPayments_PerBank = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Ausgang komplett ?' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/lbl_Main_Document_OutgoingPayments_OK</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Ausgang komplett ?' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_OutgoingPayments_OK As Text
        Get
            Return _lbl_Main_Document_OutgoingPayments_OK
        End Get
        Set(ByVal value As Text)
            ' A null value is dropped, so the "complete" caption keeps its last non-null value.
            If Not value Is Nothing Then
                _lbl_Main_Document_OutgoingPayments_OK = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Storno' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/lbl_Main_Document_OutgoingPayments_Cancelation</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Storno' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_OutgoingPayments_Cancelation As Text
        Get
            Return _lbl_Main_Document_OutgoingPayments_Cancelation
        End Get
        Set(ByVal value As Text)
            ' Nothing is ignored here; the cancellation caption can only be replaced, never
            ' cleared.
            If Not value Is Nothing Then
                _lbl_Main_Document_OutgoingPayments_Cancelation = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Datum' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/lbl_Main_Document_OutgoingPayments_CancelationDate</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_OutgoingPayments_CancelationDate As Text
        Get
            Return _lbl_Main_Document_OutgoingPayments_CancelationDate
        End Get
        Set(ByVal value As Text)
            ' Skips Nothing, like every Text caption in this class.
            If Not value Is Nothing Then
                _lbl_Main_Document_OutgoingPayments_CancelationDate = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Betrag' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/lbl_Main_Document_OutgoingPayments_CancelationAmount</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Betrag' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_OutgoingPayments_CancelationAmount As Text
        Get
            Return _lbl_Main_Document_OutgoingPayments_CancelationAmount
        End Get
        Set(ByVal value As Text)
            ' Nothing leaves the stored cancellation amount caption as it is.
            If Not value Is Nothing Then
                _lbl_Main_Document_OutgoingPayments_CancelationAmount = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Summe' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/lbl_Main_Document_OutgoingPayments_CancelationSum</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Summe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_OutgoingPayments_CancelationSum As Text
        Get
            Return _lbl_Main_Document_OutgoingPayments_CancelationSum
        End Get
        Set(ByVal value As Text)
            ' A null write is ignored and the previous cancellation sum caption stays.
            If Not value Is Nothing Then
                _lbl_Main_Document_OutgoingPayments_CancelationSum = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Kosten' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/lbl_Main_Document_OutgoingPayments_CancelationCost</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Kosten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_OutgoingPayments_CancelationCost As Text
        Get
            Return _lbl_Main_Document_OutgoingPayments_CancelationCost
        End Get
        Set(ByVal value As Text)
            ' Nothing is skipped; only a real Text instance replaces the cancellation cost
            ' caption.
            If Not value Is Nothing Then
                _lbl_Main_Document_OutgoingPayments_CancelationCost = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Bemerkung' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/lbl_Main_Document_OutgoingPayments_CancelationComment</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Bemerkung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_OutgoingPayments_CancelationComment As Text
        Get
            Return _lbl_Main_Document_OutgoingPayments_CancelationComment
        End Get
        Set(ByVal value As Text)
            ' Ignores Nothing, so the cancellation comment caption keeps its last non-null value.
            If Not value Is Nothing Then
                _lbl_Main_Document_OutgoingPayments_CancelationComment = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Restsumme' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/lbl_Main_Document_OutgoingPayments_AccountBalance</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungsausgang - Restsumme' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_OutgoingPayments_AccountBalance As Text
        Get
            ' Returns the shared instance held for the balance caption.
            Return _lbl_Main_Document_OutgoingPayments_AccountBalance
        End Get
        Set(ByVal value As Text)
            If Not value Is Nothing Then
                ' Nothing is dropped. This label sits under the same Main_Document category as the
                ' others, so a grid reset on it behaves the same way.
                _lbl_Main_Document_OutgoingPayments_AccountBalance = value
            End If
        End Set
    End Property
#End Region

#Region " - - - Automatically booking of payments out - - - "
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Automatische Buchung der Zahlungsausgänge aus RechnungsDaten - Zahlungsausgangs-Datum' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/lbl_Main_Document_Control_OutgoingPayments_Date</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Automatische Buchung der Zahlungsausgänge aus RechnungsDaten - Zahlungsausgangs-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Control_OutgoingPayments_Date As Text
        Get
            Return _lbl_Main_Document_Control_OutgoingPayments_Date
        End Get
        Set(ByVal value As Text)
            ' The captions in this region belong to the automatic booking block. They follow the
            ' same rule as the other labels: Nothing is ignored and the last non-null Text is
            ' kept.
            If Not value Is Nothing Then
                ' Stores the caller's instance, so the caller and this object share the date
                ' caption from here on.
                _lbl_Main_Document_Control_OutgoingPayments_Date = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Automatische Buchung der Zahlungsausgänge aus RechnungsDaten - Kontoverbindung' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/lbl_Main_Document_Control_OutgoingPayments_Bank</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Automatische Buchung der Zahlungsausgänge aus RechnungsDaten - Kontoverbindung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Control_OutgoingPayments_Bank As Text
        Get
            Return _lbl_Main_Document_Control_OutgoingPayments_Bank
        End Get
        Set(ByVal value As Text)
            ' A null value leaves the current bank caption in place.
            If Not value Is Nothing Then
                _lbl_Main_Document_Control_OutgoingPayments_Bank = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Automatische Buchung der Zahlungsausgänge aus RechnungsDaten - Pfadangabe der Datenerstellung' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/lbl_Main_Document_Control_OutgoingPayments_DataFolder</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Automatische Buchung der Zahlungsausgänge aus RechnungsDaten - Pfadangabe der Datenerstellung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Control_OutgoingPayments_DataFolder As Text
        Get
            Return _lbl_Main_Document_Control_OutgoingPayments_DataFolder
        End Get
        Set(ByVal value As Text)
            ' Nothing is ignored, so the data folder caption cannot be cleared through this
            ' setter.
            If Not value Is Nothing Then
                _lbl_Main_Document_Control_OutgoingPayments_DataFolder = value
            End If
        End Set
    End Property

#End Region

#End Region

#Region " - - - Main Document - - - "

#Region " - - - TextField - - - "
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Zahlungsausgangs-Datum' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/txt_Main_Document_OutgoingPayments_Date</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Zahlungsausgangs-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_OutgoingPayments_Date As Text
        Get
            ' Text field captions return the stored instance itself, like the labels above, so
            ' edits through it reach every later reader.
            Return _txt_Main_Document_OutgoingPayments_Date
        End Get
        Set(ByVal value As Text)
            ' A Nothing write is dropped and the previous text field caption stays. This matches
            ' the label captions, so both kinds react to null in the same way.
            If Not value Is Nothing Then
                ' Keeps the caller's reference rather than a copy.
                _txt_Main_Document_OutgoingPayments_Date = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Summe des Zahlungsausgangs' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/txt_Main_Document_OutgoingPayments_Sum</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Summe des Zahlungsausgangs' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_OutgoingPayments_Sum As Text
        Get
            Return _txt_Main_Document_OutgoingPayments_Sum
        End Get
        Set(ByVal value As Text)
            ' Only a non-null Text replaces the sum field caption.
            If Not value Is Nothing Then
                _txt_Main_Document_OutgoingPayments_Sum = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Skonto (Prozent)' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/txt_Main_Document_OutgoingPayments_CashDiscountPercent</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Skonto (Prozent)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_OutgoingPayments_CashDiscountPercent As Text
        Get
            Return _txt_Main_Document_OutgoingPayments_CashDiscountPercent
        End Get
        Set(ByVal value As Text)
            ' Nothing leaves the percent field caption unchanged.
            If Not value Is Nothing Then
                _txt_Main_Document_OutgoingPayments_CashDiscountPercent = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Skonto-Summe' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/txt_Main_Document_OutgoingPayments_CashDiscountSum</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Skonto-Summe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_OutgoingPayments_CashDiscountSum As Text
        Get
            Return _txt_Main_Document_OutgoingPayments_CashDiscountSum
        End Get
        Set(ByVal value As Text)
            ' Ignores Nothing; the discount sum field keeps its previous caption.
            If Not value Is Nothing Then
                _txt_Main_Document_OutgoingPayments_CashDiscountSum = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Bemerkung / Nummer' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/txt_Main_Document_OutgoingPayments_Comment</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Bemerkung / Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_OutgoingPayments_Comment As Text
        Get
            Return _txt_Main_Document_OutgoingPayments_Comment
        End Get
        Set(ByVal value As Text)
            ' A null value is skipped, so the comment field caption is never blanked here.
            If Not value Is Nothing Then
                _txt_Main_Document_OutgoingPayments_Comment = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Zahlungsausgang per' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/txt_Main_Document_OutgoingPayments_Per</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Zahlungsausgang per' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_OutgoingPayments_Per As Text
        Get
            Return _txt_Main_Document_OutgoingPayments_Per
        End Get
        Set(ByVal value As Text)
            ' Nothing is ignored for this field caption.
            If Not value Is Nothing Then
                _txt_Main_Document_OutgoingPayments_Per = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Zahlungsausgang über Bank' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/txt_Main_Document_OutgoingPayments_PerBank</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Zahlungsausgang über Bank' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_OutgoingPayments_PerBank As Text
        Get
            Return _txt_Main_Document_OutgoingPayments_PerBank
        End Get
        Set(ByVal value As Text)
            ' Only a non-null Text replaces the bank field caption; Nothing has no effect.
            If Not value Is Nothing Then
                _txt_Main_Document_OutgoingPayments_PerBank = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Datum' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/txt_Main_Document_OutgoingPayments_CancelationDate</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_OutgoingPayments_CancelationDate As Text
        Get
            Return _txt_Main_Document_OutgoingPayments_CancelationDate
        End Get
        Set(ByVal value As Text)
            ' Skips Nothing, like every other Text caption in this class.
            If Not value Is Nothing Then
                _txt_Main_Document_OutgoingPayments_CancelationDate = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Betrag' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/txt_Main_Document_OutgoingPayments_CancelationAmount</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Betrag' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_OutgoingPayments_CancelationAmount As Text
        Get
            Return _txt_Main_Document_OutgoingPayments_CancelationAmount
        End Get
        Set(ByVal value As Text)
            ' A null write leaves the cancellation amount field caption as it is.
            If Not value Is Nothing Then
                _txt_Main_Document_OutgoingPayments_CancelationAmount = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Summe' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/txt_Main_Document_OutgoingPayments_CancelationSum</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Summe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_OutgoingPayments_CancelationSum As Text
        Get
            Return _txt_Main_Document_OutgoingPayments_CancelationSum
        End Get
        Set(ByVal value As Text)
            ' Nothing is dropped and the previous caption kept.
            If Not value Is Nothing Then
                _txt_Main_Document_OutgoingPayments_CancelationSum = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Kosten' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/txt_Main_Document_OutgoingPayments_CancelationCost</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Kosten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_OutgoingPayments_CancelationCost As Text
        Get
            Return _txt_Main_Document_OutgoingPayments_CancelationCost
        End Get
        Set(ByVal value As Text)
            ' Ignores Nothing for the cancellation cost field.
            If Not value Is Nothing Then
                _txt_Main_Document_OutgoingPayments_CancelationCost = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Bemerkung' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/txt_Main_Document_OutgoingPayments_CancelationComment</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungsausgang - Storno-Bemerkung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_OutgoingPayments_CancelationComment As Text
        Get
            Return _txt_Main_Document_OutgoingPayments_CancelationComment
        End Get
        Set(ByVal value As Text)
            ' Only a real Text instance replaces the cancellation comment field caption.
            If Not value Is Nothing Then
                _txt_Main_Document_OutgoingPayments_CancelationComment = value
            End If
        End Set
    End Property
#End Region

#Region " - - - Automatically booking of payments out - - - "

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Automatische Buchung der Zahlungsausgänge aus RechnungsDaten' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/txt_Main_Document_ControlOutgoingPayments_Date</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Automatische Buchung der Zahlungsausgänge aus RechnungsDaten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_ControlOutgoingPayments_Date As Text
        Get
            Return _txt_Main_Document_ControlOutgoingPayments_Date
        End Get
        Set(ByVal value As Text)
            ' The text field captions for the automatic booking block follow the same rule:
            ' Nothing is skipped and the last non-null Text is kept.
            If Not value Is Nothing Then
                _txt_Main_Document_ControlOutgoingPayments_Date = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Band der Zahlungsausgänge' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/txt_Main_Document_ControlOutgoingPayments_Bank</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Band der Zahlungsausgänge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_ControlOutgoingPayments_Bank As Text
        Get
            Return _txt_Main_Document_ControlOutgoingPayments_Bank
        End Get
        Set(ByVal value As Text)
            ' A null value leaves the bank field caption untouched.
            If Not value Is Nothing Then
                _txt_Main_Document_ControlOutgoingPayments_Bank = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Band der Zahlungsausgänge' ein.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: Main_Document/txt_Main_Document_ControlOutgoingPayments_DataIn</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Band der Zahlungsausgänge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_ControlOutgoingPayments_DataIn As Text
        Get
            Return _txt_Main_Document_ControlOutgoingPayments_DataIn
        End Get
        Set(ByVal value As Text)
            ' Nothing is ignored here, so this caption keeps its previous instance.
            If Not value Is Nothing Then
                _txt_Main_Document_ControlOutgoingPayments_DataIn = value
            End If
        End Set
    End Property

#End Region

#End Region

#Region " - - - Check Box - - - "
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Rechnung als komplett gezahlt abhandeln' an.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: LanguageBasic/CheckBox_MainDocument_OutgoingPaymentsOK_1Normal</remarks>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Rechnung als komplett gezahlt abhandeln' an.")>
    Public Overridable Property CheckBox_MainDocument_OutgoingPaymentsOK_1Normal As String
        Get
            ' Unlike the Text captions above, the String properties from here on have neither a
            ' null guard nor the Content serialization attribute. Whatever is assigned is stored
            ' and handed back unchanged, and that includes Nothing and the empty string. This pair
            ' is listed in the property grid under the PaymentPractice category, not
            ' Main_Document.
            Return CheckBox_MainDocument_OutgoingPaymentsOK_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' No check is made, so assigning Nothing here really clears the caption, and the
            ' getter then returns Nothing. Code that reads it must allow for that.
            CheckBox_MainDocument_OutgoingPaymentsOK_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Rechnung als komplett gezahlt abhandeln' an.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: LanguageBasic/CheckBox_MainDocument_OutgoingPaymentsOK_3ToolTipNormal</remarks>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Rechnung als komplett gezahlt abhandeln' an.")>
    Public Overridable Property CheckBox_MainDocument_OutgoingPaymentsOK_3ToolTipNormal As String
        Get
            ' The tooltip is kept apart from the caption above. Setting one never changes the
            ' other.
            Return CheckBox_MainDocument_OutgoingPaymentsOK_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Stored as given; Nothing or an empty string clears the tooltip text.
            CheckBox_MainDocument_OutgoingPaymentsOK_3ToolTipNormal_Private = value
        End Set
    End Property
#End Region

#Region " - - - Radio Button - - - "

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Automatische Buchung von Zahlungsausgängen - Transfer-Art Überweisung' an.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: LanguageBasic/RadioButton_MainDocument_ControlOutgoingPayments_TransferCharacterCredit_1Normal</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Automatische Buchung von Zahlungsausgängen - Transfer-Art Überweisung' an.")>
    Public Overridable Property RadioButton_MainDocument_ControlOutgoingPayments_TransferCharacterCredit_1Normal As String
        Get
            ' The caption (_1Normal) and the tooltip (_3ToolTipNormal) for the credit transfer
            ' radio button are held in separate fields. Each must be set on its own.
            Return RadioButton_MainDocument_ControlOutgoingPayments_TransferCharacterCredit_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' No null guard: Nothing is stored and later returned as Nothing.
            RadioButton_MainDocument_ControlOutgoingPayments_TransferCharacterCredit_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Automatische Buchung von Zahlungsausgängen - Transfer-Art Überweisung' an.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: LanguageBasic/RadioButton_MainDocument_ControlOutgoingPayments_TransferCharacterCredit_3ToolTipNormal</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Automatische Buchung von Zahlungsausgängen - Transfer-Art Überweisung' an.")>
    Public Overridable Property RadioButton_MainDocument_ControlOutgoingPayments_TransferCharacterCredit_3ToolTipNormal As String
        Get
            Return RadioButton_MainDocument_ControlOutgoingPayments_TransferCharacterCredit_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Stored unchecked, like every String property in this class.
            RadioButton_MainDocument_ControlOutgoingPayments_TransferCharacterCredit_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Automatische Buchung von Zahlungsausgängen - Transfer-Art Abbuchung' an.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: LanguageBasic/RadioButton_MainDocument_ControlOutgoingPayments_TransferCharacterDebit_1Normal</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Automatische Buchung von Zahlungsausgängen - Transfer-Art Abbuchung' an.")>
    Public Overridable Property RadioButton_MainDocument_ControlOutgoingPayments_TransferCharacterDebit_1Normal As String
        Get
            ' The debit radio button has its own caption and tooltip pair, independent of the
            ' credit pair above.
            Return RadioButton_MainDocument_ControlOutgoingPayments_TransferCharacterDebit_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Nothing and the empty string are both accepted and stored as given.
            RadioButton_MainDocument_ControlOutgoingPayments_TransferCharacterDebit_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Automatische Buchung von Zahlungsausgängen - Transfer-Art Abbuchung' an.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: LanguageBasic/RadioButton_MainDocument_ControlOutgoingPayments_TransferCharacterDebit_3ToolTipNormal</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Automatische Buchung von Zahlungsausgängen - Transfer-Art Abbuchung' an.")>
    Public Overridable Property RadioButton_MainDocument_ControlOutgoingPayments_TransferCharacterDebit_3ToolTipNormal As String
        Get
            Return RadioButton_MainDocument_ControlOutgoingPayments_TransferCharacterDebit_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' The assignment is unchecked; a Nothing tooltip is kept as Nothing.
            RadioButton_MainDocument_ControlOutgoingPayments_TransferCharacterDebit_3ToolTipNormal_Private = value
        End Set
    End Property
#End Region

#Region " - - - ListView - - - "

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Belegsuche - Zahlungsausgang Anzahl' an.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: LanguageBasic/ListViewHeadline_MainDocument_DocumentOutgoingPaymentsCount_1Normal</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Belegsuche - Zahlungsausgang Anzahl' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_DocumentOutgoingPaymentsCount_1Normal As String
        Get
            ' List view headings are plain Strings. Unlike the Text captions, Nothing can be set
            ' here and is returned as is.
            Return ListViewHeadline_MainDocument_DocumentOutgoingPaymentsCount_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' No check is made, so assigning Nothing clears the count heading.
            ListViewHeadline_MainDocument_DocumentOutgoingPaymentsCount_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Belegsuche - Zahlungsausgang-Summe' an.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: LanguageBasic/ListViewHeadline_MainDocument_DocumentOutgoingPaymentsSum_1Normal</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Belegsuche - Zahlungsausgang-Summe' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_DocumentOutgoingPaymentsSum_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_DocumentOutgoingPaymentsSum_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stored as given, Nothing included.
            ListViewHeadline_MainDocument_DocumentOutgoingPaymentsSum_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Datum' an.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: LanguageBasic/ListViewHeadline_MainDocument_OutgoingPaymentsDate_1Normal</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Datum' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_OutgoingPaymentsDate_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_OutgoingPaymentsDate_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' The value is stored unchecked; Nothing clears the date heading.
            ListViewHeadline_MainDocument_OutgoingPaymentsDate_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Summe' an.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: LanguageBasic/ListViewHeadline_MainDocument_OutgoingPaymentsSum_1Normal</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Summe' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_OutgoingPaymentsSum_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_OutgoingPaymentsSum_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Accepts Nothing and the empty string without change.
            ListViewHeadline_MainDocument_OutgoingPaymentsSum_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Skonto (Prozent)' an.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: LanguageBasic/ListViewHeadline_MainDocument_OutgoingPaymentsCashDiscountPercent_1Normal</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Skonto (Prozent)' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_OutgoingPaymentsCashDiscountPercent_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_OutgoingPaymentsCashDiscountPercent_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stored as given, with no null guard.
            ListViewHeadline_MainDocument_OutgoingPaymentsCashDiscountPercent_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Skonto (Summe)' an.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: LanguageBasic/ListViewHeadline_MainDocument_OutgoingPaymentsCashDiscountSum_1Normal</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Skonto (Summe)' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_OutgoingPaymentsCashDiscountSum_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_OutgoingPaymentsCashDiscountSum_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' An unchecked assignment; Nothing clears the discount sum heading.
            ListViewHeadline_MainDocument_OutgoingPaymentsCashDiscountSum_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Bemerkung / Nummer' an.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: LanguageBasic/ListViewHeadline_MainDocument_OutgoingPaymentsComment_1Normal</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Bemerkung / Nummer' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_OutgoingPaymentsComment_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_OutgoingPaymentsComment_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stored as given; Nothing and empty are kept as they are.
            ListViewHeadline_MainDocument_OutgoingPaymentsComment_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Ausgang per' an.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: LanguageBasic/ListViewHeadline_MainDocument_OutgoingPaymentsPer_1Normal</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Ausgang per' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_OutgoingPaymentsPer_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_OutgoingPaymentsPer_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' No guard, so Nothing replaces the heading.
            ListViewHeadline_MainDocument_OutgoingPaymentsPer_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Bank' an.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: LanguageBasic/ListViewHeadline_MainDocument_OutgoingPaymentsPerBank_1Normal</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Bank' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_OutgoingPaymentsPerBank_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_OutgoingPaymentsPerBank_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stored unchecked, like the other headings.
            ListViewHeadline_MainDocument_OutgoingPaymentsPerBank_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Storno' an.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: LanguageBasic/ListViewHeadline_MainDocument_OutgoingPaymentsCancelation_1Normal</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Storno' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_OutgoingPaymentsCancelation_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_OutgoingPaymentsCancelation_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Nothing is accepted and returned as Nothing.
            ListViewHeadline_MainDocument_OutgoingPaymentsCancelation_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Storno-Datum' an.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: LanguageBasic/ListViewHeadline_MainDocument_OutgoingPaymentsCancelationDate_1Normal</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Storno-Datum' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_OutgoingPaymentsCancelationDate_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_OutgoingPaymentsCancelationDate_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stored as given; Nothing clears the cancellation date heading.
            ListViewHeadline_MainDocument_OutgoingPaymentsCancelationDate_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Storno-Summe' an.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: LanguageBasic/ListViewHeadline_MainDocument_OutgoingPaymentsCancelationSum_1Normal</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Storno-Summe' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_OutgoingPaymentsCancelationSum_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_OutgoingPaymentsCancelationSum_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' No null check; the value passed in is kept unchanged.
            ListViewHeadline_MainDocument_OutgoingPaymentsCancelationSum_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Storno-Kosten' an.
    ''' </summary>
    ''' <value>Ihr Wert</value>
    ''' <returns>Ihr Wert</returns>
    ''' <remarks>Dieser Wert ist in der Datei [Language.xml] zu speichern - Teil: LanguageBasic/ListViewHeadline_MainDocument_OutgoingPaymentsCancelationCost_1Normal</remarks>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungsausgang - Storno-Kosten' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_OutgoingPaymentsCancelationCost_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_OutgoingPaymentsCancelationCost_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stored as given. Nothing clears the cancellation cost heading, unlike the Text
            ' captions, which would ignore it.
            ListViewHeadline_MainDocument_OutgoingPaymentsCancelationCost_1Normal_Private = value
        End Set
    End Property

#End Region
#End Region

End Class

#Region "Imports"

Imports System
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Drawing
Imports System.Drawing.Design
Imports System.Runtime.CompilerServices

Imports JalraTor.ComponentModel
Imports JalraTor.Drawing
Imports JalraTor.Drawing.Design
Imports JalraTor.Reflection
Imports Microsoft.VisualBasic.CompilerServices

#End Region

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Properties X"

#Region "Property - MailTemplate"

    ''' <summary>
    ''' All captions in this region share the category "MailTemplate", so a property grid lists
    ''' them under one heading. Changing the string on a single property moves only that
    ''' property to a different heading. The Description text is only the help shown in the grid
    ''' for the selected property; it has no effect on what is stored.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - Eröffnungsdatum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Ticket_OpeningDate As Text
        Get
            ' The getter returns the backing field exactly as it is. Code that reads a caption
            ' before anything was assigned gets whatever value the field holds at that point.
            Return Me._lsv_itm_MailTemplate_Variable_Ticket_OpeningDate
        End Get
        Set(value As Text)
            ' The setter stores the value unchanged. Nothing is accepted and is later returned
            ' by the getter. No validation or change notification happens, so a caller that
            ' kept the previous Text keeps seeing that value after a replacement.
            Me._lsv_itm_MailTemplate_Variable_Ticket_OpeningDate = value
        End Set
    End Property

    ''' <summary>
    ''' With Content serialization visibility, a designer serializer does not assign a new Text to
    ''' this property. Instead it reads the current Text through the getter and writes out that
    ''' object's own members. Generated code that sets those members therefore needs the getter to
    ''' return an existing instance. If the field holds Nothing at that point, the generated code
    ''' fails with a null reference.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - Letzter Eintrag - Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Ticket_LastEntryDate As Text
        Get
            ' The property is Overridable, so a derived class can return a different Text from its
            ' getter. Code in this class that reads the backing field directly skips such an
            ' override, so reads that should respect a subclass must go through the property.
            Return Me._lsv_itm_MailTemplate_Variable_Ticket_LastEntryDate
        End Get
        Set(value As Text)
            ' The setter has no side effects beyond this one field. Captions can therefore be
            ' assigned in any order: setting the last-entry date before or after the opening date
            ' gives the same final state.
            Me._lsv_itm_MailTemplate_Variable_Ticket_LastEntryDate = value
        End Set
    End Property

    ''' <summary>
    ''' No Browsable attribute is applied, and a property is browsable by default, so a property
    ''' grid shows this caption together with its neighbours. Hiding it from an editor would need an
    ''' explicit Browsable(False).
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - Letzter Eintrag - Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Ticket_LastEntryText As Text
        Get
            ' This getter reads a field used by no other property in this file. A value assigned
            ' to the last-entry date caption is therefore never returned here, and the reverse
            ' holds as well.
            Return Me._lsv_itm_MailTemplate_Variable_Ticket_LastEntryText
        End Get
        Set(value As Text)
            ' The setter does no check, so assigning Nothing is stored as is and the getter then
            ' returns Nothing. Under Content serialization the designer then has no instance to
            ' write members into.
            Me._lsv_itm_MailTemplate_Variable_Ticket_LastEntryText = value
        End Set
    End Property

    ''' <summary>
    ''' Reflection and generated designer code identify this caption by its property name, not by
    ''' its Description or Category. Renaming the property breaks saved code that refers to it, even
    ''' though the grid heading and help text would look the same.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - Letzter Eintrag - Quelle' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Ticket_LastEntrySource As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Ticket_LastEntrySource
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Ticket_LastEntrySource = value
        End Set
    End Property

    ''' <summary>
    ''' The Category string is used exactly as written. A misspelled value on this property would
    ''' put the link caption under a heading of its own, apart from the other mail template
    ''' captions.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - LINK zur Online-Ticket Einsicht' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Ticket_Link As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Ticket_Link
        End Get
        Set(value As Text)
            ' An override of this setter can add checks or notifications before storing. The base
            ' implementation stores whatever it receives, so any validation exists only where a
            ' subclass adds it.
            Me._lsv_itm_MailTemplate_Variable_Ticket_Link = value
        End Set
    End Property

    ''' <summary>
    ''' Processing time in days and in hours are two separate captions. Translating one leaves
    ''' the other unchanged.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - Bearbeitungszeit in Tagen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Ticket_ProcessTime_Day As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Ticket_ProcessTime_Day
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Ticket_ProcessTime_Day = value
        End Set
    End Property

    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Ticket - Bearbeitungszeit in Stunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Ticket_ProcessTime_Hour As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Ticket_ProcessTime_Hour
        End Get
        Set(value As Text)
            ' Writing the hour caption changes only its own field. For example, after a day
            ' caption is assigned and then an hour caption, reading the day property still returns
            ' the day value.
            Me._lsv_itm_MailTemplate_Variable_Ticket_ProcessTime_Hour = value
        End Set
    End Property

    ''' <summary>
    ''' Whatever the name and the help text suggest, this property holds only a Text value, like the
    ''' captions around it. It is read and written the same way and does no work with the value it
    ''' stores.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - PasswortVergessenLink' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_PasswordForgottenToken As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_PasswordForgottenToken
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_PasswordForgottenToken = value
        End Set
    End Property

    ''' <summary>
    ''' The representative billing captions for month and year are separate properties. Assigning
    ''' the month caption leaves the year caption as it was, so both must be set for the pair to
    ''' change.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertreterabrechnung - Monat' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_RepresentativeBilling_Month As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_RepresentativeBilling_Month
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_RepresentativeBilling_Month = value
        End Set
    End Property

    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertreterabrechnung - Jahr' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_RepresentativeBilling_Year As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_RepresentativeBilling_Year
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_RepresentativeBilling_Year = value
        End Set
    End Property

    ''' <summary>
    ''' The block caption follows the same plain get and set pattern as the billing captions around
    ''' it. No billing caption reads or combines another caption's value.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertreterabrechnung - Block' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_RepresentativeBilling_Block As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_RepresentativeBilling_Block
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_RepresentativeBilling_Block = value
        End Set
    End Property

    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertreterabrechnung - Freier Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_RepresentativeBilling_TextFree As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_RepresentativeBilling_TextFree
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_RepresentativeBilling_TextFree = value
        End Set
    End Property

    ''' <summary>
    ''' The getter and setter refer to the same field, so a value assigned here is exactly what the
    ''' next read of this property returns. No other billing property's value is involved.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertreterabrechnung - Folgemonat Gehalt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_RepresentativeBilling_NextMonthSalary As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_RepresentativeBilling_NextMonthSalary
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_RepresentativeBilling_NextMonthSalary = value
        End Set
    End Property

    ''' <summary>
    ''' The agreement captions start here but keep the same Category string as the ticket and
    ''' billing captions. They appear under the one MailTemplate heading and are told apart only by
    ''' their property names.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Abschluss-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_GraduationDate As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_GraduationDate
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_GraduationDate = value
        End Set
    End Property

    ''' <summary>
    ''' The yearly sum caption and the net yearly sum caption below are stored in two fields. For
    ''' example, setting the net caption to a new Text leaves this caption returning its earlier
    ''' value.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Jahresumsatz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_SumPerYear As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_SumPerYear
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_SumPerYear = value
        End Set
    End Property

    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Netto-Jahresumsatz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_NetSumPerYear As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_NetSumPerYear
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_NetSumPerYear = value
        End Set
    End Property

    ''' <summary>
    ''' The running-time caption is independent of the start and end date captions further down.
    ''' Nothing here derives one caption from another, so each needs its own assignment.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Laufzeit (Monate)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_RunningTime_Month As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_RunningTime_Month
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_RunningTime_Month = value
        End Set
    End Property

    ''' <summary>
    ''' The name, number and info captions each read and write only their own field. Changing one of
    ''' them never alters what the other two return.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Name As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_Name
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_Name = value
        End Set
    End Property

    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Number As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_Number
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_Number = value
        End Set
    End Property

    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Info As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_Info
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_Info = value
        End Set
    End Property

    ''' <summary>
    ''' The start date caption and the end date caption that follows are separate stores. Assigning
    ''' one leaves the other's value unchanged.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_StartDatum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_StartDate As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_StartDate
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_StartDate = value
        End Set
    End Property

    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_EndDatum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_EndDate As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_EndDate
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_EndDate = value
        End Set
    End Property

    ''' <summary>
    ''' The cancelled caption and the cancellation date caption below it do not affect each other. A
    ''' caller that updates one must also set the other if both should change.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Gekündigt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Quit As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_Quit
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_Quit = value
        End Set
    End Property

    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_GekündigtDatum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_QuitDate As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_QuitDate
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_QuitDate = value
        End Set
    End Property

    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Vertreter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Agent As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_Agent
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_Agent = value
        End Set
    End Property

    ''' <summary>
    ''' The object caption and the object ID caption after it each keep their own field. Reading one
    ''' never returns a value assigned to the other.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Objekt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Object As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_Object
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_Object = value
        End Set
    End Property

    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_ObjektID' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_ObjectID As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_ObjectID
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_ObjectID = value
        End Set
    End Property

    ''' <summary>
    ''' The billing mode and agreement mode captions are two independent properties. Setting the
    ''' agreement mode caption has no effect on the value read here.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Rechnungsmodus' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_BillingMode As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_BillingMode
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_BillingMode = value
        End Set
    End Property

    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Vertragsmodus' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_AgreementMode As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_AgreementMode
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_AgreementMode = value
        End Set
    End Property

    ''' <summary>
    ''' The sum caption is stored apart from the net sum caption that follows. It is also separate
    ''' from the yearly sum captions above, so there are four distinct sum-related values in this
    ''' region.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Sum As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_Sum
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_Sum = value
        End Set
    End Property

    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_NettoSumme' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_NetSum As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_NetSum
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_NetSum = value
        End Set
    End Property

    ''' <summary>
    ''' The payment practice caption is stored on its own. Like every setter in this region, it
    ''' accepts any Text, including Nothing, without comparing it to the value already stored.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Zahlung-Art Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_PaymentPractice As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_PaymentPractice
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_PaymentPractice = value
        End Set
    End Property

    ''' <summary>
    ''' The first article slot in this region has a matchcode, three description captions and a
    ''' price caption, each in its own field. Translating them does not carry over to the second
    ''' article slot's matching captions.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Artikel1_Matchcode ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Article1_Matchcode As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_Article1_Matchcode
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_Article1_Matchcode = value
        End Set
    End Property

    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Artikel1_ArtikelBezeichnung1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Article1_ArticleDescription1 As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_Article1_ArticleDescription1
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_Article1_ArticleDescription1 = value
        End Set
    End Property

    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Artikel1_ArtikelBezeichnung2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Article1_ArticleDescription2 As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_Article1_ArticleDescription2
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_Article1_ArticleDescription2 = value
        End Set
    End Property

    ''' <summary>
    ''' The third description caption of the first article reads and writes its own field. A value
    ''' assigned to the first description caption is never returned here.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Artikel1_ArtikelBezeichnung1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Article1_ArticleDescription3 As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_Article1_ArticleDescription3
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_Article1_ArticleDescription3 = value
        End Set
    End Property

    ''' <summary>
    ''' The price caption stores only its label. The getter returns that stored Text and computes
    ''' nothing from any other caption.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Artikel1_Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Article1_Price As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_Article1_Price
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_Article1_Price = value
        End Set
    End Property

    ''' <summary>
    ''' The second article slot repeats the matchcode and description captions with fields of its
    ''' own. For example, assigning the Article2 matchcode caption leaves the Article1 matchcode
    ''' caption returning its previous value.
    ''' </summary>
    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Artikel2_Matchcode ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Article2_Matchcode As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_Article2_Matchcode
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_Article2_Matchcode = value
        End Set
    End Property

    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Artikel2_ArtikelBezeichnung1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Article2_ArticleDescription1 As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_Article2_ArticleDescription1
        End Get
        Set(value As Text)
            Me._lsv_itm_MailTemplate_Variable_Agreement_Article2_ArticleDescription1 = value
        End Set
    End Property

    <Category("MailTemplate")>
    <Description("Hier geben Sie die Beschriftung des ListView-Item für 'E-Mail Vorlagen - Variable - Vertrag - Vertrag_Artikel2_ArtikelBezeichnung2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_MailTemplate_Variable_Agreement_Article2_ArticleDescription2 As Text
        Get
            Return Me._lsv_itm_MailTemplate_Variable_Agreement_Article2_ArticleDescription2
        End Get
        Set(value As Text)
            ' The last setter in the region follows the same pattern as all the others: one
            ' unconditional assignment with no notification. Adding a caption means adding a
            ' property with its own field that follows this shape.
            Me._lsv_itm_MailTemplate_Variable_Agreement_Article2_ArticleDescription2 = value
        End Set
    End Property

#End Region

#End Region

End Class

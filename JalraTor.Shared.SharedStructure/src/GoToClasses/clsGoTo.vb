' Defines small data objects that each describe a navigation target or an action on records,
' carrying only the keys needed to find them. Interfaces group the targets by what they offer:
' iGoToMain exposes a main display key, iGoToMainSub a sub display key, and iGoToSeparate an
' IsSeparate flag. All classes but clsGoToArticleQualityManagement implement iGoTo directly or
' through a base class. Display keys and flags are fixed in constructors, and each derived
' constructor first runs its base constructor, so a subclass can replace a value its base has just
' set. Apart from clsGoToAgreement's fixed display key, the classes only store values.
Imports JalraTor.[Shared].SharedStructure

Namespace GoToClasses

    ''' <summary>
    ''' Artikel selbst öffnen
    ''' </summary>
    Public Class clsGoToArticle
        Implements iGoTo,
                   iGoToSeparate,
                   iGoToMain

        Public Sub New()
            Me.Main_DisplayKey = CSStructure.enumMainDisplayKey.Article
        End Sub
        Public Sub New(Art_IdKey As Long)
            Me.Main_DisplayKey = CSStructure.enumMainDisplayKey.Article
            Me.Main_IdKey = Art_IdKey
        End Sub

        Public Property Main_IdKey As Long
        Public Property IsSeparate As Boolean Implements iGoToSeparate.IsSeparate
        ''' <summary>
        ''' Private, so the Article key set by both constructors can be read only through iGoToMain.
        ''' </summary>
        Private Property Main_DisplayKey As CSStructure.enumMainDisplayKey Implements iGoToMain.Main_DisplayKey
    End Class

    Public Class clsGoToArticleAction
        Inherits clsGoToArticle
        Public Overloads Property ArticleAction As enumGoToArticleAction
        ''' <summary>
        ''' Implicitly runs the base parameterless constructor, so the display key is Article and
        ''' Main_IdKey stays 0 until assigned.
        ''' </summary>
        Public Sub New()

        End Sub

        Public Sub New(Art_IdKey As Long,
                       ArticleAction As enumGoToArticleAction)
            MyBase.New(Art_IdKey)
            Me.ArticleAction = ArticleAction
        End Sub
    End Class

    Public Class clsGoToMain
        Implements iGoToMain,
                   iGoTo
        Public Sub New()
            Me.Main_DisplayKey = CSStructure.enumMainDisplayKey.None
        End Sub
        Public Property Main_IdKey As Long
        Public Property Main_DisplayKey As CSStructure.enumMainDisplayKey Implements iGoToMain.Main_DisplayKey
    End Class

    Public Class clsGoToMainSub
        Implements iGoToMainSub,
                   iGoTo


        Public Sub New(Main_IdKey As Long,
                       Main_DisplayKey As CSStructure.enumMainDisplayKey,
                       Sub_DisplayKey As CSStructure.enumAdditionalInfoDisplay)
            ' Chains with Sub_IdKey -1; for example, New clsGoToMainSub(5, key, subKey) gives
            ' Main_IdKey 5 and Sub_IdKey -1.
            Me.New(Main_IdKey, Main_DisplayKey, -1, Sub_DisplayKey)
        End Sub
        Public Sub New(Main_IdKey As Long,
                       Main_DisplayKey As CSStructure.enumMainDisplayKey,
                       Sub_IdKey As Long,
                       Sub_DisplayKey As CSStructure.enumAdditionalInfoDisplay)
            Me.Main_IdKey = Main_IdKey
            Me.Main_DisplayKey = Main_DisplayKey

            Me.Sub_IdKey = Sub_IdKey
            Me.Sub_DisplayKey = Sub_DisplayKey
        End Sub

        Public Property Main_IdKey As Long
        ''' <summary>
        ''' The None initializer runs before the constructor body, so both constructors replace it
        ''' with the passed key.
        ''' </summary>
        Public Property Main_DisplayKey As CSStructure.enumMainDisplayKey = CSStructure.enumMainDisplayKey.None Implements iGoToMain.Main_DisplayKey

        Public Property Sub_IdKey As Long
        Public Property Sub_DisplayKey As CSStructure.enumAdditionalInfoDisplay Implements iGoToMainSub.Sub_DisplayKey
    End Class
    ''' <summary>
    ''' Adds no state; both constructors forward their arguments unchanged, including the -1
    ''' Sub_IdKey of the three-argument form.
    ''' </summary>
    Public Class clsGoToBankConnectionsProofAction
        Inherits clsGoToMainSub

        Public Sub New(Main_IdKey As Long,
                       Main_DisplayKey As CSStructure.enumMainDisplayKey,
                       Sub_DisplayKey As CSStructure.enumAdditionalInfoDisplay)
            MyBase.New(Main_IdKey, Main_DisplayKey, Sub_DisplayKey)
        End Sub

        Public Sub New(Main_IdKey As Long,
                       Main_DisplayKey As CSStructure.enumMainDisplayKey,
                       Sub_IdKey As Long,
                       Sub_DisplayKey As CSStructure.enumAdditionalInfoDisplay)
            MyBase.New(Main_IdKey, Main_DisplayKey, Sub_IdKey, Sub_DisplayKey)
        End Sub
    End Class

    Public Class clsGoToAddress
        Inherits clsGoToMain
        Implements iGoToMainSubAddress
        Public Sub New()
            ' The implicit clsGoToMain constructor has already set Main_DisplayKey to None; this
            ' constructor only fixes the sub display key.
            Me.Sub_DisplayKey = CSStructure.enumAdditionalInfoDisplay.AddressContactPerson
        End Sub

        Public Sub New(Main_IdKey As Long,
                       Main_DisplayKey As CSStructure.enumMainDisplayKey,
                       Address_IdKey As Long)

            Me.Sub_DisplayKey = CSStructure.enumAdditionalInfoDisplay.AddressContactPerson

            Me.Main_IdKey = Main_IdKey
            Me.Main_DisplayKey = Main_DisplayKey
            ' The address key is stored in Address_IdKey, the iGoToMainSubAddress member;
            ' Sub_IdKey is not set and keeps its default of 0.
            Me.Address_IdKey = Address_IdKey
        End Sub
        Public Property Address_IdKey As Long Implements iGoToMainSubAddress.Address_IdKey
        ''' <summary>
        ''' Declared here because clsGoToMain has no sub display key; it supplies the iGoToMainSub
        ''' member.
        ''' </summary>
        Public Overloads Property Sub_DisplayKey As CSStructure.enumAdditionalInfoDisplay Implements iGoToMainSub.Sub_DisplayKey
        Public Overloads Property Sub_IdKey As Long
    End Class

    ''' <summary>
    ''' wenn du nur direkt zur Belieferung gehen willst
    ''' </summary>
    Public Class clsGoToCustomerDeliveryInfo
        Inherits clsGoToMain

        Public Property CustomerDeliveryInfo_IdKey As Long

        Public Sub New()
        End Sub
        ''' <summary>
        ''' Main_DisplayKey is not set here, so it keeps the None from the clsGoToMain constructor.
        ''' </summary>
        Public Sub New(Main_IdKey As Long,
                       CustomerDeliveryInfo_IdKey As Long)
            Me.Main_IdKey = Main_IdKey
            Me.CustomerDeliveryInfo_IdKey = CustomerDeliveryInfo_IdKey
        End Sub
    End Class

    ''' <summary>
    ''' köntest du mit header und titlen noch aufbohren wollen 
    ''' aber so mal als Basisklasse
    ''' </summary>
    Public Class clsGoToDocument
        Inherits clsGoToMain
        Implements iGoToSeparate
        Public Property Document_IdKey As Long
        Public Property IsSeparate As Boolean Implements iGoToSeparate.IsSeparate

        Public Sub New()

        End Sub
        ''' <summary>
        ''' Leaves Main_DisplayKey at None and IsSeparate at False unless the caller changes them
        ''' afterwards.
        ''' </summary>
        Public Sub New(Main_IdKey As Long,
                       Document_IdKey As Long)
            Me.Main_IdKey = Main_IdKey

            Me.Document_IdKey = Document_IdKey
        End Sub
    End Class

    ''' <summary>
    ''' Abstract base for delivery actions on one document, identified by Document_IdKey and
    ''' MaterialGroup_Short; MyBase.New() here calls Object's constructor.
    ''' </summary>
    Public MustInherit Class clsGoToDocumentSubDeliveryActionSetData
        Implements iGoTo


        Public Sub New(
                       Document_IdKey As Long,
                       MaterialGroup_Short As String)
            MyBase.New()

            Me.Document_IdKey = Document_IdKey
            Me.MaterialGroup_Short = MaterialGroup_Short
        End Sub
        Public Property Document_IdKey As Long
        Public Property MaterialGroup_Short As String
    End Class
    Public Class clsGoToDocumentSubDeliveryActionSetDeliveryDate
        Inherits clsGoToDocumentSubDeliveryActionSetData

        ''' <summary>
        ''' Adds no state, so only the class type separates this action from the priority variant.
        ''' </summary>
        Public Sub New(Document_IdKey As Long,
                       MaterialGroup_Short As String)
            MyBase.New(Document_IdKey,
                       MaterialGroup_Short)
        End Sub


    End Class
    Public Class clsGoToDocumentSubDeliveryActionSetPriority
        Inherits clsGoToDocumentSubDeliveryActionSetData
        Public Property Priority As CSStructure.enumSimplePriority


        Public Sub New(Document_IdKey As Long,
                       MaterialGroup_Short As String,
                       Priority As CSStructure.enumSimplePriority)
            MyBase.New(Document_IdKey,
                       MaterialGroup_Short)
            Me.Priority = Priority
        End Sub
    End Class

    Public Class clsGoToDocumentActionTransferToShipping
        Implements iGoTo


        ''' <summary>
        ''' ParamArray lets callers pass keys one by one or as an array. With no arguments the list
        ''' is empty, an explicit Nothing leaves the property Nothing, and ToList copies the keys
        ''' into a new list, so later changes to the passed array do not reach it.
        ''' </summary>
        Public Sub New(ParamArray Document_IdKeys As Long())
            Me.Document_IdKeys = Document_IdKeys?.ToList()
        End Sub
        Public Property Document_IdKeys As List(Of Long)
    End Class

    Public Class clsGoToDocumentActionRequestShippingDate
        Implements iGoTo

        ''' <summary>
        ''' Works like the transfer-to-shipping action: an empty list for no keys, and Nothing for a
        ''' Nothing array.
        ''' </summary>
        Public Sub New(ParamArray Document_IdKeys As Long())
            Me.Document_IdKeys = Document_IdKeys?.ToList()
        End Sub
        Public Property Document_IdKeys As List(Of Long)
    End Class

    Public Class clsGoToDocumentActionOpenAndConfirm
        Implements iGoTo


        Public Sub New(Document_IdKey As Long)
            Me.Document_IdKey = Document_IdKey
        End Sub
        Public Property Document_IdKey As Long
    End Class
    ''' <summary>
    ''' gehe zu einem Vetrag
    ''' </summary>
    Public Class clsGoToAgreement
        Inherits clsGoToMain
        Implements iGoToMainSub,
                   iGoToSeparate

        Public Sub New()
            ' Both constructors set this key themselves because the property is private and has no
            ' other setter.
            Me.Sub_DisplayKey = CSStructure.enumAdditionalInfoDisplay.AdditionalInfo_MainAgreement
        End Sub
        Public Sub New(Main_IdKey As Long,
                       Agreement_IdKey As Long)
            Me.Sub_DisplayKey = CSStructure.enumAdditionalInfoDisplay.AdditionalInfo_MainAgreement


            Me.Main_IdKey = Main_IdKey

            ' The agreement key is stored as Sub_IdKey; the class has no separate agreement
            ' property.
            Me.Sub_IdKey = Agreement_IdKey
        End Sub


        Public Overloads Property Sub_IdKey As Long
        Private Overloads Property Sub_DisplayKey As CSStructure.enumAdditionalInfoDisplay Implements iGoToMainSub.Sub_DisplayKey

        ''' <summary>
        ''' Code holding the object as iGoToMain always reads Customer, whatever was passed in, and
        ''' assigning through the interface throws NotImplementedException. The public
        ''' Main_DisplayKey inherited from clsGoToMain is a separate property and stays None.
        ''' </summary>
        Private Overloads Property Main_DisplayKey As CSStructure.enumMainDisplayKey Implements iGoToMain.Main_DisplayKey
            Get
                Return CSStructure.enumMainDisplayKey.Customer
            End Get
            Set(value As CSStructure.enumMainDisplayKey)
                Throw New NotImplementedException()
            End Set
        End Property

        Public Property IsSeparate As Boolean Implements iGoToSeparate.IsSeparate
    End Class

    Public Class clsGoToAgreementTempTable
        Inherits clsGoToAgreement
        Public Sub New()
            ' Runs after the implicit clsGoToAgreement constructor, so a temp-table target always
            ' starts with IsSeparate True.
            Me.IsSeparate = True
        End Sub

        Public Sub New(Main_IdKey As Long,
                       Agreement_IdKey As Long)
            MyBase.New(Main_IdKey, Agreement_IdKey)
            Me.IsSeparate = True
        End Sub

    End Class
    Public Class clsGoToAgreementTempTableActionDelete
        Inherits clsGoToAgreementTempTable
        Public Sub New()
            ' The clsGoToAgreementTempTable constructor has already set IsSeparate True; this
            ' assignment has to come after it to turn the flag back off.
            Me.IsSeparate = False
        End Sub

        Public Sub New(Main_IdKey As Long,
                       Agreement_IdKey As Long)

            MyBase.New(Main_IdKey, Agreement_IdKey)

            Me.IsSeparate = False
        End Sub
    End Class


    Public Class clsGoToAgreementTempTableActionChangeMain
        Inherits clsGoToAgreementTempTable
        Public Sub New()
            ' Uses the same order as the delete action: the base sets IsSeparate True and this
            ' resets it to False, so only the class type tells the two actions apart.
            Me.IsSeparate = False
        End Sub

        Public Sub New(Main_IdKey As Long,
                       Agreement_IdKey As Long)

            MyBase.New(Main_IdKey, Agreement_IdKey)

            Me.IsSeparate = False
        End Sub
    End Class
    Public Class clsGoToInwardGoodsMovement
        Inherits clsGoToMain
        Implements iGoToSeparate


        Public Sub New()
            ' Both constructors set Distributor after the clsGoToMain constructor has set None, so
            ' these targets start with the distributor display key.
            Me.Main_DisplayKey = CSStructure.enumMainDisplayKey.Distributor
        End Sub
        Public Sub New(Main_IdKey As Long,
                       InwardGoodsMovement_IdKey As Long)

            Me.Main_IdKey = Main_IdKey
            Me.Main_DisplayKey = CSStructure.enumMainDisplayKey.Distributor

            Me.InwardGoodsMovement_IdKey = InwardGoodsMovement_IdKey
        End Sub
        Public Property InwardGoodsMovement_IdKey As Long
        Public Property IsSeparate As Boolean Implements iGoToSeparate.IsSeparate
    End Class

    Public Class clsGoToArticleQualityManagement
        Implements iGoToSeparate

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Holds a position key and the IsBooking flag, but no main key or display key, unlike the
        ''' clsGoToMain-based targets.
        ''' </summary>
        Public Sub New(Position_IdKey As Long,
                       IsBooking As Boolean)
            Me.Position_IdKey = Position_IdKey
            Me.IsBooking = IsBooking
        End Sub
        Public Property Position_IdKey As Long
        Public Property IsBooking As Boolean
        Public Property IsSeparate As Boolean Implements iGoToSeparate.IsSeparate
    End Class


    ''' <summary>
    ''' gehe zu einem Ereignis
    ''' </summary>
    Public Class clsGoToEvent
        Inherits clsGoToMain
        Implements iGoToSeparate
        Public Property Event_IdKey As Long
        Public Property IsSeparate As Boolean Implements iGoToSeparate.IsSeparate
        Public Sub New()

        End Sub
        ''' <summary>
        ''' Neither constructor sets Main_DisplayKey, so it stays None from the clsGoToMain
        ''' constructor; IsSeparate stays False.
        ''' </summary>
        Public Sub New(Main_IdKey As Long,
               Event_IdKey As Long)
            Me.Main_IdKey = Main_IdKey

            Me.Event_IdKey = Event_IdKey
        End Sub


    End Class


    ''' <summary>
    ''' gehe zu einem Meeting
    ''' </summary>
    Public Class clsGoToMeeting
        Implements iGoTo
        Public Property Meeting_IdKey As Long
        Public Sub New()

        End Sub
        ''' <summary>
        ''' Carries only the meeting key, with no main record key or display key.
        ''' </summary>
        Public Sub New(Meeting_IdKey As Long)
            Me.Meeting_IdKey = Meeting_IdKey
        End Sub


    End Class


    ''' <summary>
    ''' gehe zu einer Erinnerung
    ''' </summary>
    Public Class clsGoToReminder
        Inherits clsGoToMain
        Implements iGoToSeparate
        Public Property Reminder_IdKey As Long
        Public Property IsSeparate As Boolean Implements iGoToSeparate.IsSeparate
        Public Sub New()

        End Sub
        ''' <summary>
        ''' Like the event target: Main_DisplayKey stays None and IsSeparate stays False unless the
        ''' caller sets them.
        ''' </summary>
        Public Sub New(Main_IdKey As Long,
               Reminder_IdKey As Long)
            Me.Main_IdKey = Main_IdKey

            Me.Reminder_IdKey = Reminder_IdKey
        End Sub


    End Class


End Namespace

' Holds the display texts for the cashpoint's coupon screens (deactivate, sell, direct sell, use,
' input) and for the user settings and update info dialogs, one String property per caption or
' message. Every property is auto-implemented, public and Overridable. Each carries a Category of
' "Cashpoint", so a PropertyGrid in categorized view groups them under one node, and a Description
' that appears in the grid's help pane. The class is Partial, so these members merge with the
' other LanguageOptions declarations into a single type. The Implements clause covers that merged
' type, so members the interface requires may come from any partial file.
Imports System.Xml.Serialization
Imports System.ComponentModel
Partial Public Class LanguageOptions
	Implements iLanguage_KanBan


       ''' <summary>
       ''' The DeactivateCoupon captions start here. Auto-implemented properties begin as Nothing
       ''' until a value is assigned, so any screen reading them before the texts are loaded gets
       ''' Nothing rather than an empty string. Because each property is Overridable, a derived
       ''' language class can return fixed text instead of the stored value.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Gutscheintyp' für 'DeactivateCoupon' an.")>
       Public Overridable Property Cashpoint_DeactivateCoupon_CaptionCouponType() As String

       ''' <summary>
       ''' The coupon value caption is a separate property for each screen, which lets every
       ''' screen's wording be translated on its own.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Gutscheinwert' für 'DeactivateCoupon' an.")>
       Public Overridable Property Cashpoint_DeactivateCoupon_CaptionCouponValue() As String

       ''' <summary>
       ''' The next four properties label the coupon's status fields: deactivated, released, used
       ''' and validity time.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Deaktiviert' für 'DeactivateCoupon' an.")>
       Public Overridable Property Cashpoint_DeactivateCoupon_CaptionDeactivated() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Freischaltung' für 'DeactivateCoupon' an.")>
       Public Overridable Property Cashpoint_DeactivateCoupon_CaptionReleased() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Verwendung' für 'DeactivateCoupon' an.")>
       Public Overridable Property Cashpoint_DeactivateCoupon_CaptionUsed() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Gültigkeit' für 'DeactivateCoupon' an.")>
       Public Overridable Property Cashpoint_DeactivateCoupon_CaptionValidateTime() As String

       ''' <summary>
       ''' The Cancel captions are separate per screen, like the field captions, so changing one
       ''' screen's wording leaves the others untouched.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'DeactivateCoupon' an.")>
       Public Overridable Property Cashpoint_DeactivateCoupon_Cancel() As String

       ''' <summary>
       ''' The next two properties hold result messages rather than captions: this one for a
       ''' successful deactivation, the following one for a failed one. They are set and read the
       ''' same way as the captions.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung der Nachricht 'Deaktivieren erfolgreich' für 'DeactivateCoupon' an.")>
       Public Overridable Property Cashpoint_DeactivateCoupon_DeactivateSuccessful() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung der Nachricht 'Fehler beim Deaktivieren' für 'DeactivateCoupon' an.")>
       Public Overridable Property Cashpoint_DeactivateCoupon_DeactivateError() As String

       ''' <summary>
       ''' The SellCoupon group starts with a headline label, then the search and sell buttons, then
       ''' the coupon field captions.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'SellCoupon' an.")>
       Public Overridable Property Cashpoint_SellCoupon_Headline() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Suchen' für 'SellCoupon' an.")>
       Public Overridable Property Cashpoint_SellCoupon_Search() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Speichern' für 'SellCoupon' an.")>
       Public Overridable Property Cashpoint_SellCoupon_Sell() As String

       ''' <summary>
       ''' SellCoupon adds an activation code caption that the DeactivateCoupon group does not have.
       ''' The remaining field captions repeat the DeactivateCoupon set under SellCoupon names.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Aktivierungscode' für 'SellCoupon' an.")>
       Public Overridable Property Cashpoint_SellCoupon_CaptionActivationCode() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Gutscheintyp' für 'SellCoupon' an.")>
       Public Overridable Property Cashpoint_SellCoupon_CaptionCouponType() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Gutscheinwert' für 'SellCoupon' an.")>
       Public Overridable Property Cashpoint_SellCoupon_CaptionCouponValue() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Deaktiviert' für 'SellCoupon' an.")>
       Public Overridable Property Cashpoint_SellCoupon_CaptionDeactivated() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Freischaltung' für 'SellCoupon' an.")>
       Public Overridable Property Cashpoint_SellCoupon_CaptionReleased() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Verwendung' für 'SellCoupon' an.")>
       Public Overridable Property Cashpoint_SellCoupon_CaptionUsed() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Gültigkeit' für 'SellCoupon' an.")>
       Public Overridable Property Cashpoint_SellCoupon_CaptionValidateTime() As String

       ''' <summary>
       ''' This is the last SellCoupon property. The next group belongs to the direct-sell screen.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'SellCoupon' an.")>
       Public Overridable Property Cashpoint_SellCoupon_Cancel() As String


       ''' <summary>
       ''' The SellDirectCoupon group has its own headline and a title caption for a new coupon. Its
       ''' captions are for the activation code, validity time, coupon title and coupon value.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'SellDirectCoupon' an.")>
       Public Overridable Property Cashpoint_SellDirectCoupon_Headline() As String

       ''' <summary>
       ''' This property and the sell button share one Description text, so the grid's help pane
       ''' alone does not tell them apart. Only the property name does.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Speichern' für 'SellDirectCoupon' an.")>
       Public Overridable Property Cashpoint_SellDirectCoupon_NewCouponTitle() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Speichern' für 'SellDirectCoupon' an.")>
       Public Overridable Property Cashpoint_SellDirectCoupon_Sell() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Aktivierungscode' für 'SellDirectCoupon' an.")>
       Public Overridable Property Cashpoint_SellDirectCoupon_CaptionActivationCode() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Gültigkeit' für 'SellDirectCoupon' an.")>
       Public Overridable Property Cashpoint_SellDirectCoupon_CaptionCouponValidateTime() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Gutscheintyp' für 'SellDirectCoupon' an.")>
       Public Overridable Property Cashpoint_SellDirectCoupon_CaptionCouponTitle() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Gutscheinwert' für 'SellDirectCoupon' an.")>
       Public Overridable Property Cashpoint_SellDirectCoupon_CaptionCouponValue() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'SellDirectCoupon' an.")>
       Public Overridable Property Cashpoint_SellDirectCoupon_Cancel() As String

       ''' <summary>
       ''' This is a message text, not a caption. Its Description says it reports missing default
       ''' values on the direct-sell screen.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Benachrichtigung 'Es fehlen Standardwerte' für 'SellDirectCoupon' an.")>
       Public Overridable Property Cashpoint_SellDirectCoupon_NoDefaultMsg() As String

       ''' <summary>
       ''' The UseCoupon group starts with a headline, a search button and a use button.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'UseCoupon' an.")>
       Public Overridable Property Cashpoint_UseCoupon_Headline() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Suchen' für 'UseCoupon' an.")>
       Public Overridable Property Cashpoint_UseCoupon_Search() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Speichern' für 'UseCoupon' an.")>
       Public Overridable Property Cashpoint_UseCoupon_Use() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Aktivierungscode' für 'UseCoupon' an.")>
       Public Overridable Property Cashpoint_UseCoupon_CaptionActivationCode() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Gutscheintyp' für 'UseCoupon' an.")>
       Public Overridable Property Cashpoint_UseCoupon_CaptionCouponType() As String

       ''' <summary>
       ''' UseCoupon has two value captions instead of one: a summed value and a current value. Both
       ''' properties carry the same Description text, so the property names are what tells them
       ''' apart.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Gutscheinwert' für 'UseCoupon' an.")>
       Public Overridable Property Cashpoint_UseCoupon_CaptionCouponSumValue() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Gutscheinwert' für 'UseCoupon' an.")>
       Public Overridable Property Cashpoint_UseCoupon_CaptionCouponCurrentValue() As String

       ''' <summary>
       ''' The four UseCoupon status captions have Descriptions that name SellCoupon. The
       ''' PropertyGrid help pane shows exactly that text for them.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Deaktiviert' für 'SellCoupon' an.")>
       Public Overridable Property Cashpoint_UseCoupon_CaptionDeactivated() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Freischaltung' für 'SellCoupon' an.")>
       Public Overridable Property Cashpoint_UseCoupon_CaptionReleased() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Verwendung' für 'SellCoupon' an.")>
       Public Overridable Property Cashpoint_UseCoupon_CaptionUsed() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Gültigkeit' für 'SellCoupon' an.")>
       Public Overridable Property Cashpoint_UseCoupon_CaptionValidateTime() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'UseCoupon' an.")>
       Public Overridable Property Cashpoint_UseCoupon_Cancel() As String

       ''' <summary>
       ''' The InputCoupon group has a headline, then the same activation code, type, value and
       ''' status captions as the other coupon screens.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'InputCoupon' an.")>
       Public Overridable Property Cashpoint_InputCoupon_Headline() As String


       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Aktivierungscode' für 'InputCoupon' an.")>
       Public Overridable Property Cashpoint_InputCoupon_CaptionActivationCode() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Gutscheintyp' für 'InputCoupon' an.")>
       Public Overridable Property Cashpoint_InputCoupon_CaptionCouponType() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Gutscheinwert' für 'InputCoupon' an.")>
       Public Overridable Property Cashpoint_InputCoupon_CaptionCouponValue() As String

       ''' <summary>
       ''' These InputCoupon status captions also carry Descriptions that name SellCoupon. Each is
       ''' still a property of its own.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Deaktiviert' für 'SellCoupon' an.")>
       Public Overridable Property Cashpoint_InputCoupon_CaptionDeactivated() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Freischaltung' für 'SellCoupon' an.")>
       Public Overridable Property Cashpoint_InputCoupon_CaptionReleased() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Verwendung' für 'SellCoupon' an.")>
       Public Overridable Property Cashpoint_InputCoupon_CaptionUsed() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Gültigkeit' für 'SellCoupon' an.")>
       Public Overridable Property Cashpoint_InputCoupon_CaptionValidateTime() As String


       ''' <summary>
       ''' This property's Description names a search button, so the grid's help pane shows that
       ''' text for it.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Suchen' für 'InputCoupon' an.")>
       Public Overridable Property Cashpoint_InputCoupon_Delete() As String

       ''' <summary>
       ''' This is the InputCoupon cancel caption. The properties that follow leave the coupon
       ''' screens.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'InputCoupon' an.")>
       Public Overridable Property Cashpoint_InputCoupon_Cancel() As String


       ''' <summary>
       ''' The UserSettings group keeps the Cashpoint category, so the grid lists these dialog texts
       ''' together with the coupon texts.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'UserSettings' an.")>
       Public Overridable Property Cashpoint_UserSettings_Headline() As String


       ''' <summary>
       ''' The Save and Cancel captions for UserSettings are independent of the same-named coupon
       ''' captions.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Speichern' für 'UserSettings' an.")>
       Public Overridable Property Cashpoint_UserSettings_Save() As String

       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'UserSettings' an.")>
       Public Overridable Property Cashpoint_UserSettings_Cancel() As String
       ''' <summary>
       ''' This is the caption for the theme selector in the user settings.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung des Buttons 'Farbschema' für 'UserSettings' an.")>
       Public Overridable Property Cashpoint_UserSettings_Theme() As String


       ''' <summary>
       ''' The UpdateInfo group has a headline, an info text, and two captions for the installed and
       ''' server-side version numbers.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'UpdateInfo' an.")>
       Public Overridable Property Cashpoint_UpdateInfo_Headline() As String
       ''' <summary>
       ''' This is a free info text rather than a short caption. It is still a plain String property
       ''' with no length limit set in this code.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie den Infotext für 'UpdateInfo' an.")>
       Public Overridable Property Cashpoint_UpdateInfo_UpdateInfoText() As String
       ''' <summary>
       ''' This is the caption shown next to the locally installed version.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Lokal installiert' an.")>
       Public Overridable Property Cashpoint_UpdateInfo_CaptionVersionLocal() As String
       ''' <summary>
       ''' This is the caption shown next to the version available on the server. It is the last
       ''' property in this partial declaration.
       ''' </summary>
       <Category("Cashpoint")>
       <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Auf dem Server verfügbar' an.")>
       Public Overridable Property Cashpoint_UpdateInfo_CaptionVersionServer() As String

   End Class

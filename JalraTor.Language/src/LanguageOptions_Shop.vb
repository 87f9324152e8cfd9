''' <summary>
''' Holds the default German display texts for a shop's article list, article detail view, pager and
''' ordering steps. Each text is an overridable string property with an initial value, so a derived
''' class can replace any single text and the others keep their defaults. The System.ComponentModel
''' Category and Description attributes let property-grid style editors group the entries under
''' "Shop" or "Shop-Bestellung" and show a hint for each. Many values are composite format strings
''' whose numbered placeholders a caller fills in, and some contain HTML markup. Order texts and
''' inquiry texts come in parallel pairs that take the same placeholders.
''' </summary>
Public Class LanguageOptions_Shop


#Region "Shop"
    ''' <summary>
    ''' {0} is the only placeholder, so String.Format with "A-100" yields "Zum Artikel A-100". An
    ''' override that needs literal braces must double them, because single braces are read as
    ''' format items.
    ''' </summary>
    <ComponentModel.Category("Shop")> <ComponentModel.Description("HyperLink Tooltip für ""Zum Artikel {0}"".")>
    Public Overridable Property Shop_Hyperlink_ToolTop_ToArticleDetail As String = "Zum Artikel {0}"

    ''' <summary>
    ''' The f2 specifier gives a fixed-point number with two decimals. The rate 19 becomes "inkl.
    ''' 19.00 % MwSt." under the invariant culture and "19,00" under German culture, because the
    ''' decimal separator comes from the formatting culture.
    ''' </summary>
    <ComponentModel.Category("Shop")> <ComponentModel.Description("Text für den Preis ""inkl. {0:f2} % MwSt."".")>
    Public Overridable Property Shop_PriceCell_IncVal As String = "inkl. {0:f2} % MwSt."
    ''' <summary>
    ''' Uses the same single placeholder and f2 format as the including text, so both texts can be
    ''' filled with the same rate argument.
    ''' </summary>
    <ComponentModel.Category("Shop")> <ComponentModel.Description("Text für den Preis ""zzgl. {0:f2} % MwSt."".")>
    Public Overridable Property Shop_PriceCell_ZzglVal As String = "zzgl. {0:f2} % MwSt."

    ''' <summary>
    ''' Takes two arguments: {0} is shown with two decimals and {1} is inserted as given. The values
    ''' 4.9 and "EUR" give "Versand: 4.90 EUR" under the invariant culture.
    ''' </summary>
    <ComponentModel.Category("Shop")> <ComponentModel.Description("Text für den Preis ""inkl. {0:f2} % MwSt."".")>
    Public Overridable Property Shop_PriceCell_DeliveryCost As String = "Versand: {0:f2} {1}"
    ''' <summary>
    ''' Has no placeholders, so formatting it with arguments leaves the text unchanged.
    ''' </summary>
    <ComponentModel.Category("Shop")> <ComponentModel.Description("Text für den Preis ""Versandkostenfrei"".")>
    Public Overridable Property Shop_PriceCell_DeliveryCostFree As String = "Versandkostenfrei"
    ''' <summary>
    ''' Keeps the same argument order as the shipping text, amount first. The values 12.5 and "EUR"
    ''' give "ab 12.50 EUR".
    ''' </summary>
    <ComponentModel.Category("Shop")> <ComponentModel.Description("Text für den Preis ""ab {0:f2} {1}"".")>
    Public Overridable Property Shop_PriceCell_PriceAt As String = "ab {0:f2} {1}"

    ''' <summary>
    ''' The fully qualified Global.System attribute names resolve to the same attributes as the
    ''' shorter ComponentModel form used elsewhere in the class.
    ''' </summary>
    <Global.System.ComponentModel.Category("Shop")> <Global.System.ComponentModel.Description("Tabellen-Überschrift bei Schema 1 für ""Bild"".")>
    Public Overridable Property Shop_ArticleList_Schema1_HeaderCell_Image As String = "Bild"
    <Global.System.ComponentModel.Category("Shop")> <Global.System.ComponentModel.Description("Tabellen-Überschrift bei Schema 1 für ""Bezeichnung"".")>
    Public Overridable Property Shop_ArticleList_Schema1_HeaderCell_Description As String = "Bezeichnung"
    <Global.System.ComponentModel.Category("Shop")> <Global.System.ComponentModel.Description("Tabellen-Überschrift bei Schema 1 für ""Preis"".")>
    Public Overridable Property Shop_ArticleList_Schema1_HeaderCell_Price As String = "Preis"

    ''' <summary>
    ''' The placeholders are filled by position, so 3 and 10 yield "Seite 3 von 10". Swapping the
    ''' arguments swaps the numbers in the text.
    ''' </summary>
    <ComponentModel.Category("Shop")> <ComponentModel.Description("Tabellen Pager Info der aktuellen Seite ""Seite {0} von {1}"".")>
    Public Overridable Property Shop_Pager_Label_CurrentPages As String = "Seite {0} von {1}"
    <ComponentModel.Category("Shop")> <ComponentModel.Description("Tabellen Pager für ""Gehe zu Seite"".")>
    Public Overridable Property Shop_Pager_Label_GoTo As String = "Gehe zu Seite"
    <ComponentModel.Category("Shop")> <ComponentModel.Description("Tabellen Pager für Button ""LOS"".")>
    Public Overridable Property Shop_Pager_Button_GoTo As String = "LOS"

    'Artikel Detail Ansicht
    <ComponentModel.Category("Shop")> <ComponentModel.Description("Artikel Detail Ansicht -> Text ""Der Artikel wurde erfolgreich in Ihren Warenkorb gelegt.<br><br>Was möchten Sie tun?<p><a href='{0}' style='Color:black'>Weiter shoppen</a> oder <a  style='Color:black' href='{1}'>bestellen</a>?</p>"".")>
    Public Overridable Property Shop_ArticleDetail_ArticleAddedToShoppingCard_Default As String = "Der Artikel wurde erfolgreich in Ihren Warenkorb gelegt.<br><br>Was möchten Sie tun?<p><a href='{0}' style='Color:black'>Weiter shoppen</a> oder <a  style='Color:black' href='{1}'>bestellen</a>?</p>"
    ''' <summary>
    ''' Like the default text above it, this expects two link targets: {0} for the first link and
    ''' {1} for the second. The HTML tags display as intended only where the text is written out as
    ''' markup rather than encoded. The two texts differ only in their link captions.
    ''' </summary>
    <ComponentModel.Category("Shop")> <ComponentModel.Description("Artikel Detail Ansicht -> Text ""Der Artikel wurde erfolgreich in Ihren Warenkorb gelegt.<br><br>Was möchten Sie tun?<p><a href='{0}' style='Color:black'>Weiter shoppen</a> oder <a  style='Color:black' href='{1}'>bestellen</a>?</p>"".")>
    Public Overridable Property Shop_ArticleDetail_ArticleAddedToShoppingCard_Default_NoBuy As String = "Der Artikel wurde erfolgreich in Ihren Warenkorb gelegt.<br><br>Was möchten Sie tun?<p><a href='{0}' style='Color:black'>Weiter aussuchen</a> oder <a  style='Color:black' href='{1}'>Anfrage abschicken</a>?</p>"

    ''' <summary>
    ''' A fixed confirmation sentence with no placeholders.
    ''' </summary>
    <ComponentModel.Category("Shop")> <ComponentModel.Description("Artikel Detail Ansicht -> Text ""Sie haben erfolgreich die Bestellmenge dieses Artikels geändert."".")>
    Public Overridable Property Shop_ArticleDetail_ArticleAddedToShoppingCard_ChangeCount As String = "Sie haben erfolgreich die Bestellmenge dieses Artikels geändert."
    <ComponentModel.Category("Shop")> <ComponentModel.Description("Artikel Detail Ansicht -> Text ""Sie haben erfolgreich die Bestellmenge dieses Artikels geändert."".")>
    Public Overridable Property Shop_ArticleDetail_ArticleAddedToShoppingCard_ChangeCount_NoBuy As String = "Sie haben erfolgreich die AnBestellmenge dieses Artikels geändert."

    <ComponentModel.Category("Shop")> <ComponentModel.Description("Artikel Detail Ansicht -> Button ""In den Warenkorb legen"".")>
    Public Overridable Property Shop_ArticleDetail_IntoShoppingCard As String = "In den Warenkorb legen"

    ''' <summary>
    ''' {0:f0} rounds to a whole number with no decimals, so 2.0 shows as "&lt;b&gt;2&lt;/b&gt;".
    ''' The bold tags are HTML.
    ''' </summary>
    <ComponentModel.Category("Shop")> <ComponentModel.Description("Artikel Detail Ansicht -> Text ""Sie haben den Artikel in dieser Variante <b>{0:f0}</b> mal in Ihrem Warenkorb."".")>
    Public Overridable Property Shop_ArticleDetail_ArticleExistAtShoppingCard_Default As String = "Sie haben den Artikel in dieser Variante <b>{0:f0}</b> mal in Ihrem Warenkorb."
    ''' <summary>
    ''' {0} is the count in the current variant and {1} the count in another variant. The values 3
    ''' and 1 produce "&lt;b&gt;3&lt;/b&gt; mal" and "&lt;b&gt;1&lt;/b&gt; mal in einer anderen
    ''' Variante".
    ''' </summary>
    <ComponentModel.Category("Shop")> <ComponentModel.Description("Artikel Detail Ansicht -> Text ""Sie haben den Artikel in dieser Variante <b>{0:f0}</b> mal in Ihrem Warenkorb <br>und zusätzlich <b>{1:f0}</b> mal in einer anderen Variante im Warenkorb.<br>"".")>
    Public Overridable Property Shop_ArticleDetail_ArticleExistAtShoppingCard_OtherVari As String = "Sie haben den Artikel in dieser Variante <b>{0:f0}</b> mal in Ihrem Warenkorb <br>und zusätzlich <b>{1:f0}</b> mal in einer anderen Variante im Warenkorb.<br>"
    ''' <summary>
    ''' Takes the same two arguments as the singular text, and only the wording for other variants
    ''' changes. A caller can therefore switch between the two texts without changing the arguments.
    ''' </summary>
    <ComponentModel.Category("Shop")> <ComponentModel.Description("Artikel Detail Ansicht -> Text ""Sie haben den Artikel in dieser Variante <b>{0:f0}</b> mal in Ihrem Warenkorb <br>und zusätzlich <b>{1:f0}</b> mal in anderen Variante im Warenkorb.<br>"".")>
    Public Overridable Property Shop_ArticleDetail_ArticleExistAtShoppingCard_OtherVari_More1 As String = "Sie haben den Artikel in dieser Variante <b>{0:f0}</b> mal in Ihrem Warenkorb <br>und zusätzlich <b>{1:f0}</b> mal in anderen Variante im Warenkorb.<br>"

    ''' <summary>
    ''' Has no placeholders. The next property is its inquiry counterpart.
    ''' </summary>
    <ComponentModel.Category("Shop")> <ComponentModel.Description("Artikel Detail Ansicht -> Text ""Bitte geben Sie eine Bestellmenge ein!"".")>
    Public Overridable Property Shop_ArticleDetail_DoInputCount As String = "Bitte geben Sie eine Bestellmenge ein!"
    <ComponentModel.Category("Shop")> <ComponentModel.Description("Artikel Detail Ansicht -> Text ""Bitte geben Sie eine Anfragemenge ein!"".")>
    Public Overridable Property Shop_ArticleDetail_DoInputCount_Request As String = "Bitte geben Sie eine Anfragemenge ein!"

    ''' <summary>
    ''' These headings form a pair, one for orders and one for inquiries.
    ''' </summary>
    <ComponentModel.Category("Shop")> <ComponentModel.Description("Login-Bereich Überschrift:""Meine Bestellungen"".")>
    Public Overridable Property Shop_Login_Owener_MyOrders As String = "Meine Bestellungen"
    <ComponentModel.Category("Shop")> <ComponentModel.Description("Login-Bereich Überschrift:""Meine Anfragen"".")>
    Public Overridable Property Shop_Login_Owener_MyRequests As String = "Meine Anfragen"

#End Region

#Region "Shop-Bestellung"
    'Bestellvorgang
    <ComponentModel.Category("Shop-Bestellung")> <ComponentModel.Description("Bestellvorgang -> Text ""Daten prüfen und Bestellung bestätigen"".")>
    Public Overridable Property ShopOrder_CheckOrder As String = "Daten prüfen und Bestellung bestätigen"
    <ComponentModel.Category("Shop-Bestellung")> <ComponentModel.Description("Bestellvorgang -> Text ""Daten prüfen und Bestellung bestätigen"".")>
    Public Overridable Property ShopOrder_CheckRequest As String = "Daten prüfen und Anfrage abschicken"
    ''' <summary>
    ''' {0} is the current step and {1} is the total, so 2 and 4 give "Bestellung Schritt 2 von 4".
    ''' </summary>
    <ComponentModel.Category("Shop-Bestellung")> <ComponentModel.Description("Bestellvorgang -> Text ""Bestellung Schritt {0} von {1}"".")>
    Public Overridable Property ShopOrder_OrderStepFromStep As String = "Bestellung Schritt {0} von {1}"
    ''' <summary>
    ''' Takes the same two arguments in the same order as the order variant.
    ''' </summary>
    <ComponentModel.Category("Shop-Bestellung")> <ComponentModel.Description("Bestellvorgang -> Text ""Bestellung Schritt {0} von {1}"".")>
    Public Overridable Property ShopOrder_RequestStepFromStep As String = "Anfrage Schritt {0} von {1}"

    ''' <summary>
    ''' Contains a &lt;br&gt; tag, so the line break appears only when the text is rendered as HTML.
    ''' </summary>
    <ComponentModel.Category("Shop-Bestellung")> <ComponentModel.Description("Bestellvorgang -> Text ""Kreditkartenzahlung erfolgreich abgeschlossen.<br> Bestellvorgang ist damit erfolgreich beendet."".")>
    Public Overridable Property ShopOrder_Finish_Creadit As String = "Kreditkartenzahlung erfolgreich abgeschlossen.<br> Bestellvorgang ist damit erfolgreich beendet."
    <ComponentModel.Category("Shop-Bestellung")> <ComponentModel.Description("Bestellvorgang -> Text ""Die Zahlung mit sofortueberweisung.de wurde abgeschlossen.<br> Der Bestellvorgang ist damit erfolgreich beendet."".")>
    Public Overridable Property ShopOrder_Finish_Direkt As String = "Die Zahlung mit sofortueberweisung.de wurde abgeschlossen.<br> Der Bestellvorgang ist damit erfolgreich beendet."

    ''' <summary>
    ''' Plain sentences with no placeholders. The next property is the inquiry wording.
    ''' </summary>
    <ComponentModel.Category("Shop-Bestellung")> <ComponentModel.Description("Bestellvorgang -> Text ""Ihre Bestellung wurde erfolgreich aufgegeben!"".")>
    Public Overridable Property ShopOrder_Finish As String = "Ihre Bestellung wurde erfolgreich aufgegeben!"
    <ComponentModel.Category("Shop-Bestellung")> <ComponentModel.Description("Bestellvorgang -> Text ""Ihre Bestellung wurde erfolgreich übermittelt!"".")>
    Public Overridable Property ShopOrder_Finish_Request As String = "Ihre Anfrage wurde erfolgreich übermittelt!"

    ''' <summary>
    ''' Expects four arguments in the order domain, salutation, first name, last name, as listed in
    ''' the attribute's description.
    ''' </summary>
    <ComponentModel.Category("Shop-Bestellung")> <ComponentModel.Description("Bestellvorgang -> E-Mail Überschrift ""Ihre Bestellung vom Shop {0(Domain)} - {1(Anrede)} {2(Vorname)} {3(Nachname)}"".")>
    Public Overridable Property ShopOrder_Mail_ToCustomer_Subject_Order As String = "Ihre Bestellung vom Shop {0} - {1} {2} {3}"
    <ComponentModel.Category("Shop-Bestellung")> <ComponentModel.Description("Bestellvorgang -> E-Mail Überschrift ""Ihre Anfrage vom Shop {0(Domain)} - {1(Anrede)} {2(Vorname)} {3(Nachname)}"".")>
    Public Overridable Property ShopOrder_Mail_ToCustomer_Subject_Request As String = "Ihre Anfrage vom Shop {0} - {1} {2} {3}"

    ''' <summary>
    ''' Takes the same four-argument order as the customer subjects but places {0} at the end, so
    ''' one argument list serves both subjects. With arguments A, B, C and D the text reads
    ''' "Bestellung des Kunden B C D von dem Shop:A".
    ''' </summary>
    <ComponentModel.Category("Shop-Bestellung")> <ComponentModel.Description("Bestellvorgang -> E-Mail Überschrift ""Bestellung des Kunden {1(Anrede)} {2(Vorname)} {3(Nachname)} von dem Shop:{0(Domain)}"".")>
    Public Overridable Property ShopOrder_Mail_ToShop_Subject_Order As String = "Bestellung des Kunden {1} {2} {3} von dem Shop:{0}"
    ''' <summary>
    ''' Follows the same argument order and placement as the order subject for the shop.
    ''' </summary>
    <ComponentModel.Category("Shop-Bestellung")> <ComponentModel.Description("Bestellvorgang -> E-Mail Überschrift ""Anfrage des Kunden {1(Anrede)} {2(Vorname)} {3(Nachname)} von dem Shop:{0(Domain)}"".")>
    Public Overridable Property ShopOrder_Mail_ToShop_Subject_Request As String = "Anfrage des Kunden {1} {2} {3} von dem Shop:{0}"


#End Region


End Class

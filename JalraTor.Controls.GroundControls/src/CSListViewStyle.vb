Imports System.ComponentModel

''' <summary>
''' Serializable set of list view colors, fonts, images and per-item styles. Each New instance runs
''' the property initializers and so builds its own TextStyle, ItemStyle, Font and Bitmap objects;
''' editing or scaling one instance leaves a fresh default untouched. The whole object graph, images
''' included, is written into the .csstyle file. Each type it holds appears in the list handed to
''' StyleFileBinder in Load.
''' </summary>
<System.Serializable>
Public Class CSListViewStyle


	''' <summary>
	''' Text style for the list while enabled. It follows the same enabled, disabled and focused
	''' pattern and back colors as CSIpTextBoxStyle, but uses Verdana 6.75 instead of 8. Scale
	''' resizes its font.
	''' </summary>
	<Category("ListView")>
	<Description("Hiermit wählen Sie den Style der Listboxen für Kategorie: Listbox Aktiv aus.")>
	Public Property ListView_Enabled As New JalraTor.Style.TextStyle With {
		.Font = New Font("Verdana", 6.75F),
		.BackColor = Color.FromArgb(255, 246, 219),
		.ForeColor = Color.Black,
		.BorderStyle = BorderStyle.None
	}


	''' <summary>
	''' Differs from the enabled state only in its white back color.
	''' </summary>
	<Category("ListView")>
	<Description("Hiermit wählen Sie den Style der Listboxen für Kategorie: Listbox Inaktiv aus.")>
	Public Property ListView_Disabled As New JalraTor.Style.TextStyle With {
		.Font = New Font("Verdana", 6.75F),
		.BackColor = Color.White,
		.ForeColor = Color.Black,
		.BorderStyle = BorderStyle.None
	}

	''' <summary>
	''' Differs from the enabled state only in the pale back color 255,255,192.
	''' </summary>
	<Category("ListView")>
	<Description("Hiermit wählen Sie den Style der Listboxen für Kategorie: Listbox Fokusiert aus.")>
	Public Property ListView_Focused As New JalraTor.Style.TextStyle With {
		.Font = New Font("Verdana", 6.75F),
		.BackColor = Color.FromArgb(255, 255, 192),
		.ForeColor = Color.Black,
		.BorderStyle = BorderStyle.None
	}

	''' <summary>
	''' Top and bottom colors of the selected item's gradient. Both default to Green, so the default
	''' fill has no visible gradient.
	''' </summary>
	<Category("ListView")>
	<Description("Hiermit wählen Sie die obere Gradient-Farbe des gewählten Items in den Listboxen aus.")>
	Public Property ListView_SelectedItem_BackgroundColor1 As Color = Color.Green

	<Category("ListView")>
	<Description("Hiermit wählen Sie die untere Gradient-Farbe des gewählten Items in den Listboxen aus.")>
	Public Property ListView_SelectedItem_BackgroundColor2 As Color = Color.Green

	<Category("ListView")>
	<Description("Hiermit wählen Sie die Textfarbe des gewählten Items in den Listboxen aus.")>
	Public Property ListView_SelectedItem_ForeColor As Color = Color.White


	''' <summary>
	''' Marked Obsolete, yet it is still serialized with the style and resized by Scale, so removing
	''' it means editing Scale as well.
	''' </summary>
	<Obsolete("Wird demnächst aus dem Subitem bestimmt")>
	<Category("ListView")>
	<Description("Hiermit wählen Sie die Font des gewählten Items in den Listboxen aus.")>
	Public Property ListView_SelectedItem_Font As New Font("Verdana", 6.75F)

	''' <summary>
	''' In the normal header, both gradient colors and the border share 85,89,134, the color
	''' CSLabelStyle uses for headline text and its separator.
	''' </summary>
	<Category("ListView")>
	<Description("Hiermit wählen Sie die obere Gradient-Farbe des normalen Headers in den Listboxen aus.")>
	Public Property ListView_HeaderNormal_BackgroundColor1 As Color = Color.FromArgb(85, 89, 134)

	<Category("ListView")>
	<Description("Hiermit wählen Sie die untere Gradient-Farbe des normalen Headers in den Listboxen aus.")>
	Public Property ListView_HeaderNormal_BackgroundColor2 As Color = Color.FromArgb(85, 89, 134)

	<Category("ListView")>
	<Description("Hiermit wählen Sie die Rahmen-Farbe des normalen Headers in den Listboxen aus.")>
	Public Property ListView_HeaderNormal_BorderColor As Color = Color.FromArgb(85, 89, 134)

	<Category("ListView")>
	<Description("Hiermit wählen Sie die Textfarbe des normalen Headers in den Listboxen aus.")>
	Public Property ListView_HeaderNormal_ForeColor As Color = Color.White

	''' <summary>
	''' One of the four plain Font properties that Scale replaces; the ItemStyle entries further
	''' down carry no font and are not scaled.
	''' </summary>
	<Category("ListView")>
	<Description("Hiermit wählen Sie die Font des normalen Headers in den Listboxen aus.")>
	Public Property ListView_HeaderNormal_Font As New Font("Verdana", 6.75F)

	''' <summary>
	''' The ascending and descending header defaults are identical to the normal header, so sorted
	''' and unsorted headers look the same until a file or caller sets other values.
	''' </summary>
	<Category("ListView")>
	<Description("Hiermit wählen Sie die obere Gradient-Farbe des abwärts sortierten Headers in den Listboxen aus.")>
	Public Property ListView_HeaderAscending_BackgroundColor1 As Color = Color.FromArgb(85, 89, 134)

	<Category("ListView")>
	<Description("Hiermit wählen Sie die untere Gradient-Farbe des abwärts sortierten Headers in den Listboxen aus.")>
	Public Property ListView_HeaderAscending_BackgroundColor2 As Color = Color.FromArgb(85, 89, 134)

	<Category("ListView")>
	<Description("Hiermit wählen Sie die Rahmen-Farbe des abwärts sortierten Headers in den Listboxen aus.")>
	Public Property ListView_HeaderAscending_BorderColor As Color = Color.FromArgb(85, 89, 134)

	<Category("ListView")>
	<Description("Hiermit wählen Sie die Textfarbe des abwärts sortierten Headers in den Listboxen aus.")>
	Public Property ListView_HeaderAscending_ForeColor As Color = Color.White


	<Category("ListView")>
	<Description("Hiermit wählen Sie die Font des abwärts sortierten Headers in den Listboxen aus.")>
	Public Property ListView_HeaderAscending_Font As New Font("Verdana", 6.75F)

	<Category("ListView")>
	<Description("Hiermit wählen Sie die obere Gradient-Farbe des aufwärts sortierten Headers in den Listboxen aus.")>
	Public Property ListView_HeaderDescending_BackgroundColor1 As Color = Color.FromArgb(85, 89, 134)

	<Category("ListView")>
	<Description("Hiermit wählen Sie die untere Gradient-Farbe des aufwärts sortierten Headers in den Listboxen aus.")>
	Public Property ListView_HeaderDescending_BackgroundColor2 As Color = Color.FromArgb(85, 89, 134)

	<Category("ListView")>
	<Description("Hiermit wählen Sie die Rahmen-Farbe des aufwärts sortierten Headers in den Listboxen aus.")>
	Public Property ListView_HeaderDescending_BorderColor As Color = Color.FromArgb(85, 89, 134)

	<Category("ListView")>
	<Description("Hiermit wählen Sie die Textfarbe des aufwärts sortierten Headers in den Listboxen aus.")>
	Public Property ListView_HeaderDescending_ForeColor As Color = Color.White

	<Category("ListView")>
	<Description("Hiermit wählen Sie die Font des aufwärts sortierten Headers in den Listboxen aus.")>
	Public Property ListView_HeaderDescending_Font As New Font("Verdana", 6.75F)

	''' <summary>
	''' The value 221,222,231 is also the back color of CSLabelStyle's headline.
	''' </summary>
	<Category("ListView")>
	<Description("Hiermit wählen Sie die obere Hintergrundfarbe des Headerbereich in den Listboxen aus.")>
	Public Property ListView_HeaderBar_BackgroundColor As Color = Color.FromArgb(221, 222, 231)

	''' <summary>
	''' Default is a blank 16x16 bitmap, so nothing visible shows for sorting until a file or caller
	''' supplies an image.
	''' </summary>
	<Category("ListView")>
	<Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als Bild für Aufwärtssortierung aus.")>
	Public Property ListView_HeaderAscendingImage As Image = New Bitmap(16, 16)

	<Category("ListView")>
	<Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als Bild für Abwärtssortierung aus.")>
	Public Property ListView_HeaderDescendingImage As Image = New Bitmap(16, 16)

	''' <summary>
	''' Hit colors are split by selection state; the unselected counterpart below defaults to Lime.
	''' </summary>
	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie die untere Gradient-Farbe des gewählten Items in den Listboxen aus.")>
	Public Property ListViewItem_Hit_SelectedBackcolor As Color = Color.DarkBlue


	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie die untere Gradient-Farbe des gewählten Items in den Listboxen aus.")>
	Public Property ListViewItem_Hit_UnSelectedBackcolor As Color = Color.Lime

	''' <summary>
	''' ItemStyle entries set only back and fore color. Scale does not touch them.
	''' </summary>
	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Nicht gefunden aus.")>
	Public Property ListViewItem_NoFound As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.FromArgb(255, 246, 219),
		.ForeColor = Color.Red
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Spezial-Neutral aus.")>
	Public Property ListViewItem_SpecialNeutral As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Transparent,
		.ForeColor = Color.Blue
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Spezial-Positiv aus.")>
	Public Property ListViewItem_SpecialPositive As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Transparent,
		.ForeColor = Color.Green
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Spezial-Negativ aus.")>
	Public Property ListViewItem_SpecialNegative As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Transparent,
		.ForeColor = Color.Red
	}

	''' <summary>
	''' The two disabled variants share the Gainsboro back color and differ only in fore color,
	''' White versus DimGray.
	''' </summary>
	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Nicht Auswählbar 'Grund 1' aus.")>
	Public Property ListViewItem_Disabled1 As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Gainsboro,
		.ForeColor = Color.White
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Nicht Auswählbar 'Grund 2' aus.")>
	Public Property ListViewItem_Disabled2 As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Gainsboro,
		.ForeColor = Color.DimGray
	}

	#Region "IncomingGoodsMovement"

	''' <summary>
	''' Total, New, Old and Booking all use a transparent back color and differ only in fore color:
	''' Blue, Green, DarkRed and Red.
	''' </summary>
	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Warenzugang-Gesamt aus.")>
	Public Property ListViewItem_IncomingGoodsMovement_Total As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Transparent,
		.ForeColor = Color.Blue
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Warenzugang-Neu aus.")>
	Public Property ListViewItem_IncomingGoodsMovement_New As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Transparent,
		.ForeColor = Color.Green
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Warenzugang-Alt aus.")>
	Public Property ListViewItem_IncomingGoodsMovement_Old As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Transparent,
		.ForeColor = Color.DarkRed
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Warenzugang-Alt aus.")>
	Public Property ListViewItem_IncomingGoodsMovement_Booking As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Transparent,
		.ForeColor = Color.Red
	}

	#End Region

	#Region "Document"

	''' <summary>
	''' Plain document positions are the only position style with a LemonChiffon back color.
	''' </summary>
	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position aus.")>
	Public Property ListViewItem_DocumentPosition As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.LemonChiffon,
		.ForeColor = Color.DarkGreen
	}

	''' <summary>
	''' Each Contingency style repeats a non-contingency position style with Gainsboro as back color
	''' and keeps its fore color. Contingency matches DocumentPosition in DarkGreen, Contingency_Set
	''' matches Set, Contingency_SetPosition matches SetPosition in Purple, and so on down to
	''' SetPosition_Plus in DodgerBlue.
	''' </summary>
	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Alternativartikel - auf Lager aus.")>
	Public Property ListViewItem_DocumentPosition_Contingency As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Gainsboro,
		.ForeColor = Color.DarkGreen
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Kommentar aus.")>
	Public Property ListViewItem_DocumentPosition_Comment As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.LightCyan,
		.ForeColor = Color.Black
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Zwischensumme aus.")>
	Public Property ListViewItem_DocumentPosition_SubTotal As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.LavenderBlush,
		.ForeColor = Color.Black
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Seitenvorschub aus.")>
	Public Property ListViewItem_DocumentPosition_FormFeed As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Lavender,
		.ForeColor = Color.Black
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Artikel-Set 2 - aus.")>
	Public Property ListViewItem_DocumentPosition_Set As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Transparent,
		.ForeColor = Color.DarkGreen
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Artikel-Set 2 - Zusatzartikel- aus.")>
	Public Property ListViewItem_DocumentPosition_SetPositionDisplay As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Transparent,
		.ForeColor = Color.LimeGreen
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Artikel-Set 1 - Position - aus.")>
	Public Property ListViewItem_DocumentPosition_SetPosition As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Transparent,
		.ForeColor = Color.Purple
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Artikel-Set 1 - Artikel-Set - aus.")>
	Public Property ListViewItem_DocumentPosition_SetDisplay As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Transparent,
		.ForeColor = Color.Violet
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Artikel-Set 3 - aus.")>
	Public Property ListViewItem_DocumentPosition_Set_Plus As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Transparent,
		.ForeColor = Color.Blue
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Artikel-Set 3 - Zusatzartikel - aus.")>
	Public Property ListViewItem_DocumentPosition_SetPosition_Plus As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Transparent,
		.ForeColor = Color.DodgerBlue
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Artikel-Set 2 - aus.")>
	Public Property ListViewItem_DocumentPosition_Contingency_Set As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Gainsboro,
		.ForeColor = Color.DarkGreen
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Artikel-Set 2 - Zusatzartikel- aus.")>
	Public Property ListViewItem_DocumentPosition_Contingency_SetPositionDisplay As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Gainsboro,
		.ForeColor = Color.LimeGreen
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Artikel-Set 1 - Position - aus.")>
	Public Property ListViewItem_DocumentPosition_Contingency_SetPosition As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Gainsboro,
		.ForeColor = Color.Purple
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Artikel-Set 1 - Artikel-Set - aus.")>
	Public Property ListViewItem_DocumentPosition_Contingency_SetDisplay As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Gainsboro,
		.ForeColor = Color.Violet
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Artikel-Set 3 - aus.")>
	Public Property ListViewItem_DocumentPosition_Contingency_Set_Plus As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Gainsboro,
		.ForeColor = Color.Blue
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg-Position - Artikel-Set 3 - Zusatzartikel - aus.")>
	Public Property ListViewItem_DocumentPosition_Contingency_SetPosition_Plus As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.Gainsboro,
		.ForeColor = Color.DodgerBlue
	}

	''' <summary>
	''' Every document-type style below uses a White back color and differs only in fore color.
	''' Order and Delivery share OrangeRed, CashCancellation and Plan share 64,64,64, and Offering
	''' and Booking share SteelBlue.
	''' </summary>
	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Angebot aus.")>
	Public Property ListViewItem_Document_Offering As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.White,
		.ForeColor = Color.SteelBlue
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Auftrag aus.")>
	Public Property ListViewItem_Document_Order As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.White,
		.ForeColor = Color.OrangeRed
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Lieferschein aus.")>
	Public Property ListViewItem_Document_Delivery As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.White,
		.ForeColor = Color.OrangeRed
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Rechnung aus.")>
	Public Property ListViewItem_Document_Bill As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.White,
		.ForeColor = Color.Red
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Gutschrift aus.")>
	Public Property ListViewItem_Document_Credit As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.White,
		.ForeColor = Color.DarkGreen
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Kasse aus.")>
	Public Property ListViewItem_Document_Cash As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.White,
		.ForeColor = Color.FromArgb(128, 128, 128)
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Kasse-Retoure aus.")>
	Public Property ListViewItem_Document_CashCancellation As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.White,
		.ForeColor = Color.FromArgb(64, 64, 64)
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Planstatistik aus.")>
	Public Property ListViewItem_Document_Plan As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.White,
		.ForeColor = Color.FromArgb(64, 64, 64)
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Kasse aus.")>
	Public Property ListViewItem_Document_Booking As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.White,
		.ForeColor = Color.SteelBlue
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Zahlungseingang aus.")>
	Public Property ListViewItem_Document_IncomingPayments As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.White,
		.ForeColor = Color.Black
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Beleg - Offene-Posten aus.")>
	Public Property ListViewItem_Document_VoucherAccounting As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.White,
		.ForeColor = Color.Black
	}

	<Category("ListViewItem")>
	<Description("Hiermit wählen Sie den Style der Listbox-Items für Kategorie: Vertrag - Menge aus.")>
	Public Property ListViewItem_Document_MainAgreement As New JalraTor.Style.ItemStyle With {
		.BackColor = Color.White,
		.ForeColor = Color.Black
	}

	#End Region

	''' <summary>
	''' Another blank 16x16 bitmap default; like the header images, it is serialized with the rest
	''' of the style.
	''' </summary>
	<Category("ContextMenu")>
	<Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als Icon für 'Kontext-Menü List-View - Standard Spalteneinstellung wiederherstellen' aus.")>
	Public Property img_ContextMenu_SetListViewHeaderDefault As Image = New Bitmap(16, 16)



	''' <summary>
	''' Returns the style stored in StylePath, or a new default instance when the file is missing or
	''' any step throws. CSGroundControlStyles calls it once per run with the path from GetStyleFile
	''' and caches the result.
	''' </summary>
	Public Shared Function Load(ByVal StylePath As String) As CSListViewStyle
		Try
			If System.IO.File.Exists(StylePath) = True Then
				Try
					Dim fileInfo As New IO.FileInfo(StylePath)
					' The enum And is non-zero only when the flag is set, and If treats non-zero
					' as True; Xor then clears just that bit. A failure here is swallowed and
					' loading goes on, because the file is opened for reading only.
					If (fileInfo.Attributes And IO.FileAttributes.ReadOnly) Then fileInfo.Attributes = fileInfo.Attributes Xor IO.FileAttributes.ReadOnly
				Catch ex As Exception
				End Try
				Dim binSerial As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
				' Unlike the label and IP text box styles, the type list also holds ItemStyle,
				' Bitmap and Metafile, matching the ItemStyle and Image properties this class
				' serializes.
				binSerial.Binder = New StyleFileBinder(GetType(CSListViewStyle), GetType(JalraTor.Style.TextStyle), GetType(JalraTor.Style.ItemStyle), GetType(Bitmap), GetType(System.Drawing.Imaging.Metafile), GetType(Color), GetType(Font), GetType(FontStyle), GetType(GraphicsUnit), GetType(BorderStyle))
				' Using disposes the stream on every path, including a failed Deserialize or CType
				' whose exception then reaches the outer Catch.
				Using fstream As IO.Stream = System.IO.File.Open(StylePath, IO.FileMode.Open, IO.FileAccess.Read)
					Dim Style As CSListViewStyle = CType(binSerial.Deserialize(fstream), CSListViewStyle)
					fstream.Close()
					Return Style
				End Using
			Else
				' A missing file gives the defaults from the property initializers.
				Return New CSListViewStyle
			End If
		Catch ex As Exception
			' Any exception, whether opening, deserializing or casting, gives a fresh default
			' style, so a corrupt file behaves like a missing one and the caller is not told.
			Return New CSListViewStyle
		End Try
	End Function

	''' <summary>
	''' Writes the whole object graph, images included, to StylePath. Nothing is caught, so errors
	''' reach the caller, unlike Load.
	''' </summary>
	Public Shared Sub Save(ByVal StylePath As String, ByVal Style As CSListViewStyle)
		' File.Delete throws on a read-only file, and Save does not clear that flag the way Load
		' does.
		If System.IO.File.Exists(StylePath) = True Then
			System.IO.File.Delete(StylePath)
		End If
		' Serialization in den Stream fstream 
		Dim binSerial As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
		' File.Create starts an empty file, and the Using block releases it even when Serialize
		' throws.
		Using fstream As IO.Stream = IO.File.Create(StylePath)
			binSerial.Serialize(fstream, Style)
			fstream.Close()
		End Using
	End Sub



	''' <summary>
	''' Multiplies the size of seven fonts by value and returns the same, now altered, object; Style
	''' is not copied. Each new Font takes only name, size and style, so it uses points whatever
	''' unit the old font had. Example: factor 1.2 turns the default 6.75 pt into 8.1 pt, and a
	''' second call gives 9.72 pt.
	''' </summary>
	Public Shared Function Scale(Style As JalraTor.Controls.GroundControls.CSListViewStyle, value As Decimal) As CSListViewStyle
		' For a Decimal, Nothing equals 0, so a factor of 0 returns Style unchanged rather than
		' building fonts of size 0. A negative factor still reaches the Font constructor, which
		' throws an ArgumentException.
		If value = Nothing Then Return Style
		' A factor of 1 would leave every size as it is, so the work is skipped.
		If value = 1 Then Return Style
		'ListView_HeaderAscending_Font
		Dim DraftFont As System.Drawing.Font = New System.Drawing.Font(Style.ListView_HeaderAscending_Font.Name, Style.ListView_HeaderAscending_Font.Size * System.Convert.ToSingle(value), Style.ListView_HeaderAscending_Font.Style)
		' Clone returns Object, and the implicit conversion stores it as the property's Font; the
		' property receives a copy of DraftFont.
		Style.ListView_HeaderAscending_Font = DraftFont.Clone

		'ListView_HeaderDescending_Font
		DraftFont = New System.Drawing.Font(Style.ListView_HeaderDescending_Font.Name, Style.ListView_HeaderDescending_Font.Size * System.Convert.ToSingle(value), Style.ListView_HeaderDescending_Font.Style)
		Style.ListView_HeaderDescending_Font = DraftFont.Clone

		'ListView_HeaderNormal_Font
		DraftFont = New System.Drawing.Font(Style.ListView_HeaderNormal_Font.Name, Style.ListView_HeaderNormal_Font.Size * System.Convert.ToSingle(value), Style.ListView_HeaderNormal_Font.Style)
		Style.ListView_HeaderNormal_Font = DraftFont.Clone


		'ListView_SelectedItem_Font
		DraftFont = New System.Drawing.Font(Style.ListView_SelectedItem_Font.Name, Style.ListView_SelectedItem_Font.Size * System.Convert.ToSingle(value), Style.ListView_SelectedItem_Font.Style)
		Style.ListView_SelectedItem_Font = DraftFont.Clone

		'ListView_Enabled.Font
		DraftFont = New System.Drawing.Font(Style.ListView_Enabled.Font.Name, Style.ListView_Enabled.Font.Size * System.Convert.ToSingle(value), Style.ListView_Enabled.Font.Style)
		' Only the nested Font is replaced, so the TextStyle object stays the same instance and
		' the change is seen by everything holding it.
		Style.ListView_Enabled.Font = DraftFont.Clone

		'ListView_Disabled.Font
		DraftFont = New System.Drawing.Font(Style.ListView_Disabled.Font.Name, Style.ListView_Disabled.Font.Size * System.Convert.ToSingle(value), Style.ListView_Disabled.Font.Style)
		Style.ListView_Disabled.Font = DraftFont.Clone

		'ListView_Focused.Font
		DraftFont = New System.Drawing.Font(Style.ListView_Focused.Font.Name, Style.ListView_Focused.Font.Size * System.Convert.ToSingle(value), Style.ListView_Focused.Font.Style)
		Style.ListView_Focused.Font = DraftFont.Clone

		' Returns the argument itself, so a caller may use either that object or the return value;
		' a style from CSGroundControlStyles.ListViewStyle is changed for every later reader.
		Return Style
	End Function

End Class

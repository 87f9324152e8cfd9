' Shared helpers for language-driven text and for turning image data into WPF image sources.
' ChangedCsLanguage has the shape of a dependency property change callback. It updates CSLabel and
' CSRadioButton instances when their CsLanguage changes and ignores other sender types. The two
' converters turn an encoded byte array or a System.Drawing image into something WPF can display,
' and both return Nothing for Nothing input.
Imports System.IO
Imports System.Windows
Imports System.Windows.Media
Imports System.Windows.Media.Imaging

Public Class CsFunction

#Region " Events "

	''' <summary>
   ''' Ändert den Text bei Veränderung der Sprache
   ''' </summary>
   ''' <param name="sender">Wert des Objektes (WPF-Element oder This)</param>
   ''' <param name="e">Beinhaltet Wertänderung von "Sprache"</param>
   Public Shared Sub ChangedCsLanguage(sender As DependencyObject, e As DependencyPropertyChangedEventArgs)

     If TypeOf sender Is CSLabel Then
       Dim lbl As CSLabel = DirectCast(sender, CSLabel)

       ' The label gets bindings to its own CsLanguage instead of copied strings. Each binding is
       ' set only while its target is still empty, so explicitly given content or tooltips are
       ' kept, and once bound, later calls skip the step.
       If lbl.CsLanguage IsNot Nothing Then

         ' Text
         If lbl.Content Is Nothing AndAlso Not String.IsNullOrWhiteSpace(lbl.CsLanguage.Text) Then
           Dim objTextBinding As New System.Windows.Data.Binding("CsLanguage.Text") With {.RelativeSource = New System.Windows.Data.RelativeSource(System.Windows.Data.RelativeSourceMode.Self)}
           lbl.SetBinding(System.Windows.Controls.ContentControl.ContentProperty, objTextBinding)
         End If

         ' Tooltip
         If lbl.ToolTip Is Nothing AndAlso Not String.IsNullOrWhiteSpace(lbl.CsLanguage.TooltipText) Then
           Dim objTooltipBinding As New System.Windows.Data.Binding("CsLanguage.TooltipText") With {.RelativeSource = New System.Windows.Data.RelativeSource(System.Windows.Data.RelativeSourceMode.Self)}
           lbl.SetBinding(System.Windows.FrameworkElement.ToolTipProperty, objTooltipBinding)
         End If

       End If
     ElseIf TypeOf sender Is CSRadioButton Then
       Dim rb As CSRadioButton = DirectCast(sender, CSRadioButton)

       If rb.CsLanguage IsNot Nothing Then
         ' The radio button instead receives copies, overwriting Content and ToolTip on every
         ' call, even with Nothing or empty text.
         rb.Content = rb.CsLanguage.Text

         rb.ToolTip = rb.CsLanguage.TooltipText
       End If
     End If
   End Sub

#End Region

#Region " Converter "

   ''' <summary>
   ''' Konvertiert den Byte-Array in ein BitmapSource
   ''' </summary>
   ''' <param name="ByteArray">Byte-Array</param>
   Public Shared Function ByteArrayToBitmapSource(ByteArray As Byte()) As BitmapSource
     Dim bmpSource As BitmapSource = Nothing

     If ByteArray IsNot Nothing Then
       Dim ms As New MemoryStream(ByteArray)
       ' Only frame 0 is returned; further frames of a multi-frame image are dropped.
       Dim decoder As BitmapDecoder = BitmapDecoder.Create(ms, BitmapCreateOptions.PreservePixelFormat, BitmapCacheOption.None)
       If decoder IsNot Nothing And decoder.Frames.Count > 0 Then
         bmpSource = decoder.Frames(0)
       End If
     End If

     Return bmpSource
   End Function

   Public Shared Function ImageToImageSource(Image As System.Drawing.Image) As ImageSource
     If Image IsNot Nothing Then
       Dim bmpImage As BitmapImage = New BitmapImage()
       bmpImage.BeginInit()
       Dim imageStream As MemoryStream = New MemoryStream()
       ' Re-encodes the image as PNG into memory, which BitmapImage then decodes.
       Image.Save(imageStream, System.Drawing.Imaging.ImageFormat.Png)
       ' Save leaves the stream position at the end; without rewinding, BitmapImage would start
       ' reading at the end and find no data.
       imageStream.Seek(0, SeekOrigin.Begin)
       ' StreamSource must be assigned between BeginInit and EndInit for the image to load from
       ' it.
       bmpImage.StreamSource = imageStream
       bmpImage.EndInit()
       Return bmpImage
     Else
       Return Nothing
     End If
   End Function
#End Region

 End Class

' Holds one colour in two forms, as a whole Color and as four byte channels (Alpha, Red, Green,
' Blue), all dependency properties, and keeps them consistent. A change to Color splits it into
' the channels, and a change to any channel rebuilds Color from all four. IsChangingColor guards
' against re-entry: each callback sets it before writing the other form, so the callback fired by
' those writes returns at once. Both paths raise PropertyChanged, with Color or the channel names,
' which CSColorPicker listens for.
Imports System.Windows
Imports System.Windows.Media
Imports JalraTor.Controls.GroundControls.WPF.GlobalClasses

Public Class Picker
    Inherits clsBaseDependencyObject

#Region "Private Properties"
    ''' <summary>
    ''' True only while one of the two callbacks is writing the other form; it stops the two
    ''' callbacks from ping-ponging.
    ''' </summary>
    Private IsChangingColor As Boolean = False
#End Region

#Region "Public Properties"
    Public Property Color As Color
        Get
            Return GetValue(ColorProperty)
        End Get
        Set(ByVal value As Color)
            ' The setter calls ColorChanged with Nothing as its event args. That is harmless,
            ' because the callback reads the stored value rather than e.
            Me._SetValue(ColorProperty, value, NameOf(Color), Sub() ColorChanged(Me, Nothing))
        End Set
    End Property
    ''' <summary>
    ''' The default of 128 in every channel matches the channel defaults registered in the shared
    ''' constructor, so both forms agree before anything is set.
    ''' </summary>
    Public Shared Property ColorProperty As DependencyProperty = DependencyProperty.Register(NameOf(Color), GetType(Color), GetType(Picker), New PropertyMetadata(System.Windows.Media.Color.FromArgb(128, 128, 128, 128), AddressOf ColorChanged))

    Private Shared Sub ColorChanged(sender As DependencyObject, e As DependencyPropertyChangedEventArgs)
        If sender IsNot Nothing AndAlso TypeOf sender Is Picker Then
            Dim ChangedPicker As Picker = CType(sender, Picker)
            If ChangedPicker.IsChangingColor = False Then
                ChangedPicker.IsChangingColor = True
                ' Reading the property rather than e.NewValue keeps this working when the setter
                ' calls it with Nothing.
                Dim Color As Color = ChangedPicker.Color

                ChangedPicker._SetValue(AlphaProperty, Color.A, AlphaProperty.Name, Nothing)
                ChangedPicker._SetValue(RedProperty, Color.R, RedProperty.Name, Nothing)
                ChangedPicker._SetValue(GreenProperty, Color.G, GreenProperty.Name, Nothing)
                ChangedPicker._SetValue(BlueProperty, Color.B, BlueProperty.Name, Nothing)

                ChangedPicker.OnNotifyPropertyChangedChanged(ColorProperty.Name)

                ChangedPicker.IsChangingColor = False
            End If
        End If
    End Sub

    Private Shared Sub ColorValueChanged(sender As DependencyObject, e As DependencyPropertyChangedEventArgs)
        If sender IsNot Nothing AndAlso TypeOf sender Is Picker Then
            Dim ChangedPicker As Picker = CType(sender, Picker)
            If ChangedPicker.IsChangingColor = False Then
                ChangedPicker.IsChangingColor = True

                ' Rebuilds from all four stored channels, not only the one that changed. For
                ' example, Alpha 255 with the other channels at 128 gives #FF808080.
                ChangedPicker._SetValue(ColorProperty, Color.FromArgb(ChangedPicker.Alpha, ChangedPicker.Red, ChangedPicker.Green, ChangedPicker.Blue), ColorProperty.Name, Nothing)

                ChangedPicker.OnNotifyPropertyChangedChanged(AlphaProperty.Name)
                ChangedPicker.OnNotifyPropertyChangedChanged(RedProperty.Name)
                ChangedPicker.OnNotifyPropertyChangedChanged(GreenProperty.Name)
                ChangedPicker.OnNotifyPropertyChangedChanged(BlueProperty.Name)

                ChangedPicker.IsChangingColor = False
            End If
        End If
    End Sub

    Public Property Alpha As Byte
        Get
            Return GetValue(AlphaProperty)
        End Get
        Set(value As Byte)
            Me._SetValue(AlphaProperty, value, NameOf(Alpha), Sub() ColorValueChanged(Me, Nothing))
        End Set
    End Property
    Public Shared Property AlphaProperty As DependencyProperty

    Public Property Red As Byte
        Get
            Return GetValue(RedProperty)
        End Get
        Set(value As Byte)
            Me._SetValue(RedProperty, value, NameOf(Red), Sub() ColorValueChanged(Me, Nothing))
        End Set
    End Property
    Public Shared Property RedProperty As DependencyProperty

    Public Property Green As Byte
        Get
            Return GetValue(GreenProperty)
        End Get
        Set(value As Byte)
            Me._SetValue(GreenProperty, value, NameOf(Green), Sub() ColorValueChanged(Me, Nothing))
        End Set
    End Property
    Public Shared Property GreenProperty As DependencyProperty

    Public Property Blue As Byte
        Get
            Return GetValue(BlueProperty)
        End Get
        Set(value As Byte)
            Me._SetValue(BlueProperty, value, NameOf(Blue), Sub() ColorValueChanged(Me, Nothing))
        End Set
    End Property
    Public Shared Property BlueProperty As DependencyProperty
#End Region

#Region "Constructor"
    ''' <summary>
    ''' The channel properties are registered here. Shared field initializers, including
    ''' ColorProperty, run before this body, and all are in place before any Picker instance exists.
    ''' </summary>
    Shared Sub New()
        AlphaProperty = DependencyProperty.Register(NameOf(Alpha), GetType(Byte), GetType(Picker), New PropertyMetadata(CByte(128), AddressOf ColorValueChanged))
        RedProperty = DependencyProperty.Register(NameOf(Red), GetType(Byte), GetType(Picker), New PropertyMetadata(CByte(128), AddressOf ColorValueChanged))
        GreenProperty = DependencyProperty.Register(NameOf(Green), GetType(Byte), GetType(Picker), New PropertyMetadata(CByte(128), AddressOf ColorValueChanged))
        BlueProperty = DependencyProperty.Register(NameOf(Blue), GetType(Byte), GetType(Picker), New PropertyMetadata(CByte(128), AddressOf ColorValueChanged))
    End Sub

    Public Sub New()

    End Sub
#End Region

End Class

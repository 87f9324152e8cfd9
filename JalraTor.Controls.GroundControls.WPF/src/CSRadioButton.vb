' A RadioButton with an extra CsLanguage dependency property of type JalraTor.Language.Text. Each
' change of that property is handled by the shared CsFunction.ChangedCsLanguage callback.
Imports System.Windows

Public Class CSRadioButton
    Inherits System.Windows.Controls.RadioButton

#Region "Public Properties"
    <System.ComponentModel.Category("JalraTor")>
    <System.Windows.Markup.ConstructorArgument(NameOf(CsLanguage))>
    Public Property CsLanguage As JalraTor.Language.Text
        Get
            Return GetValue(CsLanguageProperty)
        End Get
        Set(value As JalraTor.Language.Text)
            SetValue(CsLanguageProperty, value)
        End Set
    End Property
    ''' <summary>
    ''' The default value is Nothing, and the callback runs on every change, whether from the
    ''' setter, XAML or a binding.
    ''' </summary>
    Public Shared ReadOnly CsLanguageProperty As DependencyProperty = DependencyProperty.Register(NameOf(CsLanguage), GetType(JalraTor.Language.Text), GetType(CSRadioButton), New PropertyMetadata(Nothing, New PropertyChangedCallback(AddressOf CsFunction.ChangedCsLanguage)))
#End Region

#Region "Constructor"
    Public Sub New()
    End Sub

#End Region

End Class

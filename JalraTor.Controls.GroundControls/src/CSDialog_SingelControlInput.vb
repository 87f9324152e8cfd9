' Dialog form that creates one control of type T, docks it into the content panel and exposes it,
' while Title keeps the form caption and the title label in step.
Option Explicit On

Partial Public Class CSDialog_SingelControlInput(Of T As Control)
    Inherits JalraTor.Forms.Form.CSForm

    Public Property Title As String
        Get
            Return Me.Text
        End Get
        Set(value As String)
            ' Equal values are skipped, so neither the caption nor the label is rewritten
            ' needlessly.
            If Not String.Equals(value, Me.Text) Then
                Me.Text = value
                Me.lblTitle.Text = value
            End If
        End Set
    End Property

    Friend WithEvents _Content As T

    Public ReadOnly Property Content() As T
        Get
            Return _Content
        End Get
    End Property

#Region "Initialize"
    Public Sub New()
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        Me.CSInitializeComponent()
    End Sub

    Public Sub CSInitializeComponent()
        ' The guard makes repeated calls harmless, so the content control is created only once.
        If Me._Content Is Nothing Then
            'Initialisierung
            Me._Content = GetType(T).GetConstructor(New Type() {}).Invoke(New Object() {})
            Me._Content.Dock = DockStyle.Fill
            Me._Content.Name = "ctrlContent"
            Me.pnlContent.Controls.Add(Me._Content)
            'Language
            Me.btnOk.Language = JalraTor.Language.CSLanguageInit.CSlanguage.btn_OK
            Me.btnCancel.Language = JalraTor.Language.CSLanguageInit.CSlanguage.btn_Cancel
        End If
    End Sub
#End Region
End Class

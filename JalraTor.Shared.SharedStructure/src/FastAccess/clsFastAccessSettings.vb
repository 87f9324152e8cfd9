' Holds one login's fast-access view settings: favorite and last display type, and width. Through
' iTableSettings it also reports the fixed database table and key column these settings map to.
' The constructor fills defaults. Clone builds its copy through that constructor, so the fixed
' names come along without being copied.
Option Explicit On
Option Strict On
Imports JalraTor.Shared.SharedStructure.GlobalClasses
Imports CSStructure


Namespace FastAccess

    Public Class clsFastAccessSettings
        Implements ICloneable, iTableSettings, iFastAccessConfig

        Private _Login_IdKey As Long
        Private _FavoriteDisplayType As enumFastAccessDisplayType
        Private _LastDisplayType As enumFastAccessDisplayType
        Private _Width As Double
        Private _dbPrimaryFieldName As String
        Private _dbTableName As String

        ''' <summary>
        ''' Defaults: -1 for both keys marks a record not yet tied to a row or login, None for both
        ''' display types, and a width of 200.
        ''' </summary>
        Sub New()
            Me.IdKey = -1
            Me.Login_IdKey = -1
            Me.FavoriteDisplayType = enumFastAccessDisplayType.None
            Me.LastDisplayType = enumFastAccessDisplayType.None
            Me.Width = 200
            ' A fresh save info object, so a new instance never starts with Nothing here.
            Me.clsSaveInfo = New CSStructure.clsSaveInfo()
            ' Set only here and exposed read-only, so every instance reports the same table and
            ' key column.
            _dbPrimaryFieldName = "HptLoginKon_IdKey"
            _dbTableName = "C_HauptLoginKonstantenSchnellanzeige"

        End Sub

        Public Property IdKey As Long

        Public Property Login_IdKey As Long Implements iFastAccessConfig.Login_IdKey
            Get
                Return _Login_IdKey
            End Get
            Set(value As Long)
                _Login_IdKey = value
            End Set
        End Property

        Public Property FavoriteDisplayType As enumFastAccessDisplayType Implements iFastAccessConfig.FavoriteDisplayType
            Get
                Return _FavoriteDisplayType
            End Get
            Set(value As enumFastAccessDisplayType)
                _FavoriteDisplayType = value
            End Set
        End Property

        Public Property LastDisplayType As enumFastAccessDisplayType Implements iFastAccessConfig.LastDisplayType
            Get
                Return _LastDisplayType
            End Get
            Set(value As enumFastAccessDisplayType)
                _LastDisplayType = value
            End Set
        End Property

        Public Property Width As Double Implements iFastAccessConfig.Width
            Get
                Return _Width
            End Get
            Set(value As Double)
                _Width = value
            End Set
        End Property

        ''' <summary>
        ''' Plain auto property; it can be replaced after construction, including by Nothing.
        ''' </summary>
        Public Property clsSaveInfo As CSStructure.clsSaveInfo

        Public ReadOnly Property PrimaryFieldName As String Implements CSStructure.iTableSettings.PrimaryFieldName
            Get
                Return _dbPrimaryFieldName
            End Get
        End Property

        Public ReadOnly Property TableName As String Implements CSStructure.iTableSettings.TableName
            Get
                Return _dbTableName
            End Get
        End Property


        ''' <summary>
        ''' Table and key names are not copied because New already sets them to the same values.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim MyRet As New clsFastAccessSettings
            MyRet.IdKey = Me.IdKey
            MyRet.Login_IdKey = Me.Login_IdKey
            MyRet.FavoriteDisplayType = Me.FavoriteDisplayType
            MyRet.Width = Me.Width
            MyRet.LastDisplayType = Me.LastDisplayType
            ' Overwrites the save info made by New. If the source's save info is Nothing, the
            ' clone's becomes Nothing too instead of keeping the fresh default.
            MyRet.clsSaveInfo = CType(Me.clsSaveInfo?.Clone(), CSStructure.clsSaveInfo)
            Return MyRet
        End Function

    End Class

End Namespace

' A fast-access entry that also carries the target's main title. Its Clone copies every base field
' plus the title into a new instance.
Option Explicit On
Option Strict On

Namespace FastAccess
    Public Class clsFastAccessEntryWithTitle
        Inherits clsFastAccessEntry
        Implements ICloneable, iFastAccessEntryWithTitle

        Public Property Target_MainTitle As String Implements iFastAccessEntryWithTitle.Target_MainTitle

        Public Overrides Function Clone() As Object Implements ICloneable.Clone
            Dim MyRet As New clsFastAccessEntryWithTitle
            MyRet.IdKey = Me.IdKey
            MyRet.DisplayType = Me.DisplayType
            MyRet.LastAccess = Me.LastAccess
            MyRet.Login_MainIdKey = Me.Login_MainIdKey
            MyRet.Target_MainDisplayKey = Me.Target_MainDisplayKey
            MyRet.Target_MainIdKey = Me.Target_MainIdKey
            MyRet.Target_MainTitle = Me.Target_MainTitle
            ' The save info is duplicated through its own Clone. When the source has none, the ?.
            ' leaves the copy's save info as Nothing.
            MyRet.clsSaveInfo = CType(Me.clsSaveInfo?.Clone(), CSStructure.clsSaveInfo)

            Return MyRet
        End Function

    End Class
End Namespace

Option Explicit On

Partial Public Class CSStructure
    <Serializable>
    Partial Public Class clsMailTemplate
        Implements ICloneable


    End Class
End Class

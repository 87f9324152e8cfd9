' Single-flag contract that exposes DoMerge separately from iRangeFormatBase, so only types that
' implement it carry the flag.
Namespace Excel


    Public Interface iRangeFormatBaseDoMerge
        Property DoMerge As Boolean


    End Interface
End Namespace

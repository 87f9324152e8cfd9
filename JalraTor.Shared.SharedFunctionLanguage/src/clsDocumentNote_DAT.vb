''' <summary>
''' Document note table: the special IdKeys that stand for no note, every note or several notes.
''' clsDocumentNote.Input accepts -1 and -2 besides real keys.
''' </summary>
Public Class clsDocumentNote_DAT

    Public Enum enumSpecialDocumentNoteGroupIdNumber As Long
        NotSet = 0
        ''' <summary>Valid for documents without a document note.</summary>
        WithoutDocumentNotes = -1
        ''' <summary>Valid for all document notes.</summary>
        ForAllDocumentNotes = -2
        ''' <summary>Several notes chosen; shown without a text.</summary>
        Most = -3
    End Enum

End Class

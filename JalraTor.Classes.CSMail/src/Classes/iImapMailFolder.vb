Namespace Classes
''' <summary>
''' Interface to display a ImapMailfolder.
''' </summary>
Public Interface iImapMailFolder
    ''' <summary>
    ''' The Path to the Folder like fol1/fol2/fol3
    ''' </summary>
    Property FullPath As String
    ''' <summary>
    ''' The Name of the Folder. To see the full path look at FullPath.
    ''' </summary>
    Property Name As String
    ''' <summary>
    ''' The Mails in the folder, minimal information with uniqId. If the selection is done with searchquery or other native messagefolder the Items looks like that without the uniqueId.
    ''' </summary>
    Property Items As IEnumerable(Of iImapMailMessage)
    ''' <summary>
    ''' If there are subfolder in the folder.
    ''' </summary>
    Property SubFolder As IEnumerable(Of iImapMailFolder)
End Interface
End Namespace

Imports System.Security.Cryptography
Imports System.Drawing
Imports System.Xml.Serialization
Imports Newtonsoft.Json
Imports System.ComponentModel
Imports CSStyle.CSStyle
Imports CSMail.clsCSMail

Partial Public Class CSStructure

#Region "clsLicenceCheck"

    Partial Public Class clsLicenceCheck
        ''' <summary>
        ''' The constructor is the only place the table is filled, and all entries are added in one
        ''' straight pass. As a result, every new instance gets its own freshly built set of
        ''' clsLicence objects, and changing an entry on one instance does not affect another.
        ''' </summary>
        Public Sub New()
            ' A new list is assigned before the first Add, so each instance starts empty and then
            ' holds exactly the entries added below. No list object is shared between instances.
            clsLicence = New List(Of clsLicence)
            ' Each entry is one licence number with exactly one type. A number that is not listed
            ' has no entry here and therefore no type. The list keeps the order in which entries
            ' are added, and nothing in this class sorts it or reads it.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0000000A", .enumLicenceType = enumLicenceType.Demo})
            ' Each entry sets both LicenceNumber and enumLicenceType in the object initializer, so
            ' both values are in place before Add receives the object.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0000001A", .enumLicenceType = enumLicenceType.Licensed})
            ' 0000001A and 0000001B have the same digits but different types. Any code that
            ' matches against this table therefore has to compare the whole eight-character
            ' string, not just the digit part.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0000001B", .enumLicenceType = enumLicenceType.Demo})
            ' Every number is an eight-character string: seven digits followed by one capital
            ' letter. Because the numbers are strings, the leading zeros and the trailing letter
            ' are kept as written. Parsing a number into an integer type would drop both and could
            ' no longer tell 0000012A from a bare 12.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0000012A", .enumLicenceType = enumLicenceType.Licensed})
            ' The numbers are added in rising order of their digits in most of the table. The list
            ' itself does not depend on that order, since nothing here sorts or searches it.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0000039A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0000051A", .enumLicenceType = enumLicenceType.Licensed})
            ' An entry's type is fixed when it is added and is not changed anywhere in this
            ' constructor. A number keeps the type written on its own line.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0000126A", .enumLicenceType = enumLicenceType.Licensed})
            ' The letter at the end is part of the number, so numbers that share the same digits
            ' are separate entries with their own types. For example, 0000126A is Licensed and
            ' 0000126B is Lock.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0000126B", .enumLicenceType = enumLicenceType.Lock})
            ' Each letter variant is a separate object. Removing or changing 0000126B, for
            ' example, leaves 0000126A and this 0000128A entry untouched.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0000128A", .enumLicenceType = enumLicenceType.Licensed})
            ' Demo entries appear between Licensed ones throughout the list, so the position of an
            ' entry says nothing about its type.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0000212A", .enumLicenceType = enumLicenceType.Demo})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0000341A", .enumLicenceType = enumLicenceType.Demo})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0000368A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0000376A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0000382A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0000385A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0000389A", .enumLicenceType = enumLicenceType.Demo})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0000699A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0000701A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0000845A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0001036A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0001039A", .enumLicenceType = enumLicenceType.Demo})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0001087A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0001094A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0001179A", .enumLicenceType = enumLicenceType.Demo})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0001195A", .enumLicenceType = enumLicenceType.Licensed})
            ' Here two Lock entries follow each other with different digits. Each one stands only
            ' for its own exact string.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0001239A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0001329A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0001469A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0001744A", .enumLicenceType = enumLicenceType.Demo})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0001771A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0001837A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0001873A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0001952A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0001988A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0002068A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0002148A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0002168A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0002277A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0002461A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0002746A", .enumLicenceType = enumLicenceType.Licensed})
            ' Lock entries use the same form as the others: only the enumLicenceType value
            ' differs.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003031A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003070A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003095A", .enumLicenceType = enumLicenceType.Licensed})
            ' 0003095B carries the same type as 0003095A, but it is still its own entry. Giving it
            ' a different type would mean changing only this line.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003095B", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003136A", .enumLicenceType = enumLicenceType.Licensed})
            ' 0003136A is Licensed while 0003136B is Lock, so two letters of one number can lead
            ' to opposite types.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003136B", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003299A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003299B", .enumLicenceType = enumLicenceType.Licensed})
            ' Three letters, A to C, share the digits 0003299 and are all Licensed. Each one still
            ' has to be listed on its own, because no rule here derives a letter's type from
            ' another letter's type.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003299C", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003392A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003392B", .enumLicenceType = enumLicenceType.Licensed})
            ' The 0003392 group alternates: A is Lock, B is Licensed and C is Lock. This shows
            ' that the type is chosen per full string and not per group of digits.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003392C", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003458A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003500A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003514A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003668A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003671A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003687A", .enumLicenceType = enumLicenceType.Lock})
            ' Both letters of 0003687 are Lock. Adding a C variant later would need its own line
            ' with its own type.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003687B", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003693A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003694A", .enumLicenceType = enumLicenceType.Licensed})
            ' 0003753B is listed without a matching 0003753A entry. A letter other than A can
            ' therefore stand alone, and the missing A string has no type in this table.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003753B", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003792A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003875A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0003882A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0004003A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0004003B", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0004089A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0004092A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0004391A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0004391B", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0004391C", .enumLicenceType = enumLicenceType.Licensed})
            ' The 0004391 group runs from A to D, the longest run of letters for one set of digits
            ' up to this point, and all four are Licensed.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0004391D", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0004592A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0006442A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0006442A", .enumLicenceType = enumLicenceType.Licensed})
            ' From here the digit values jump in larger steps. Spacing has no effect on how
            ' entries are stored, since each one is simply appended.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0007248A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0007439A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0008692A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0010804A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0010804B", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0010804C", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0010880A", .enumLicenceType = enumLicenceType.Licensed})
            ' A Demo entry among higher numbers: the type is independent of the size of the
            ' digits.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0011210A", .enumLicenceType = enumLicenceType.Demo})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0011347A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0011828A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0012313A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0012608A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0014289A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0014346A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0037165A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0037168A", .enumLicenceType = enumLicenceType.Licensed})
            ' A run of Lock entries starts here, covering several neighbouring numbers in the
            ' 00812xx and 00813xx range, each listed separately.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081234A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081279A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081293A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081293B", .enumLicenceType = enumLicenceType.Lock})
            ' The letters A to C of 0081293 are all Lock and are added one after another.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081293C", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081301A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081342A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081343A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081382A", .enumLicenceType = enumLicenceType.Lock})
            ' 0081392A is Demo, set apart from the Lock entries around it only by its enum value.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081392A", .enumLicenceType = enumLicenceType.Demo})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081425A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081425B", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081434A", .enumLicenceType = enumLicenceType.Licensed})
            ' 0081434A and 0081434C are Licensed while 0081434B between them is Lock. As with the
            ' 0003392 group, letters of one number do not share a type.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081434B", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081434C", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081437A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081437B", .enumLicenceType = enumLicenceType.Lock})
            ' A to C of 0081805 are all Licensed, added on consecutive lines.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081805A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081805B", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0081805C", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0086681A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0086681B", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0088635A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0090089A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0090688A", .enumLicenceType = enumLicenceType.Licensed})
            ' 0090689A and 0090689B are both Lock, while the neighbouring 0090688A is Licensed.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0090689A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0090689B", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0090694A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0090697A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0090709A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0090723A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0090723B", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0090723C", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0091029A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0091372A", .enumLicenceType = enumLicenceType.Licensed})
            ' 0091449A is Lock among Licensed neighbours, another case where only the exact string
            ' decides.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0091449A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0091805A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0091868A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0095783A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0095786A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0095805A", .enumLicenceType = enumLicenceType.Licensed})
            ' 0095814A is Lock and 0095815A just after it is Licensed, so consecutive digit values
            ' can have different types.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0095814A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0095815A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0095817A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0095934A", .enumLicenceType = enumLicenceType.Lock})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0096369A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0096565A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0096566A", .enumLicenceType = enumLicenceType.Licensed})
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0096595A", .enumLicenceType = enumLicenceType.Licensed})
            ' This is the last Add. Once the constructor returns, the list holds every entry above
            ' in the order written, and nothing in this class adds, removes or reorders entries
            ' after that.
            clsLicence.Add(New clsLicence() With {.LicenceNumber = "0096598A", .enumLicenceType = enumLicenceType.Licensed})
        End Sub
    End Class

    ''' <summary>
    ''' Because the error flag is True, any code that refers to this type fails to compile rather
    ''' than just getting a warning.
    ''' </summary>
    <Obsolete("Nicht mehr verwenden.", True)>
    Public Class clsNewsletterDemoCheck 'Lizenzkontrolle Newsletter
        ''' <summary>
        ''' The numbers are plain strings. List(Of String).Contains compares them case-sensitively
        ''' and character by character, so "0000382a" would not match "0000382A".
        ''' </summary>
        Public clsLicence As List(Of String)
        ''' <summary>
        ''' The constructor fills a plain string list in a fixed order, with no type attached to any
        ''' entry. Membership of the exact string is all this list can express.
        ''' </summary>
        Public Sub New()
            ' A fresh list per instance, so entries added to one instance's list do not show up in
            ' another's.
            clsLicence = New List(Of String)
            ' 0000382A also appears in the clsLicenceCheck table, but the two lists are built
            ' separately. A change to one list does not change the other.
            clsLicence.Add("0000382A")
            ' 0001121A has no entry in the clsLicenceCheck table, so the two lists do not hold the
            ' same set of numbers.
            clsLicence.Add("0001121A")
            ' 0003095A and 0003095B are both added, so each letter variant has to be listed here
            ' on its own to be found by an exact-string check.
            clsLicence.Add("0003095A")
            clsLicence.Add("0003095B")
            ' 0001952A is added last, after the 0003095 pair. The list is not sorted, and Contains
            ' does not depend on order.
            clsLicence.Add("0001952A")
        End Sub
    End Class

    ''' <summary>
    ''' This list starts with a single number and nothing else. Anything that checks membership gets
    ''' True only for that exact string, unless a caller adds more entries to the public list.
    ''' </summary>
    Public Class clsSerialNumberDemoCheck
        ''' <summary>
        ''' The field is public and writable. Callers can add entries to the list or replace it
        ''' after construction, and the constructor only sets its starting content.
        ''' </summary>
        Public clsLicence As List(Of String)
        ''' <summary>
        ''' The constructor runs on every New and always starts the list over with its single entry.
        ''' </summary>
        Public Sub New()
            ' Each instance gets its own list, so an entry a caller adds to one instance's list is
            ' not seen by other instances.
            clsLicence = New List(Of String)
            ' 0006442A is also listed as Licensed in clsLicenceCheck. The two lists are separate
            ' objects with no link between them, so each must be changed on its own.
            clsLicence.Add("0006442A")
        End Sub
    End Class

#End Region

#Region "clsDataRecords"

    ''' <summary>
    ''' Holds one count per data area, plus an identifying key, a text and a display key. Every
    ''' member is a Long, a String or an enum, so the member-by-member copy in Clone gives an
    ''' independent object.
    ''' </summary>
    Public Class clsDataRecords
        Implements ICloneable
        ''' <summary>
        ''' -1 is the starting value for the key and for every counter. RecordsCount only adds
        ''' values above zero, so a counter left at -1 adds nothing to the total, just as 0 does.
        ''' </summary>
        Public IdKey As Long = -1
        ''' <summary>
        ''' Text starts as an empty string rather than Nothing, so its length can be read on a fresh
        ''' object without a null check. Clone copies the reference, which is enough for an
        ''' immutable String.
        ''' </summary>
        Public Text As String = ""
        ''' <summary>
        ''' MainDisplayKey starts at None and is copied by Clone. It plays no part in RecordsCount.
        ''' </summary>
        Public MainDisplayKey As enumMainDisplayKey = enumMainDisplayKey.None
        ''' <summary>
        ''' The four Workflow counters are the first to be added in RecordsCount, each only when
        ''' above zero.
        ''' </summary>
        Public WorkflowProgramRecords As Long = -1
        Public WorkflowShopRecords As Long = -1
        Public WorkflowUserRecords As Long = -1
        Public WorkflowComputerRecords As Long = -1
        ''' <summary>
        ''' ConstantRecords is stored and cloned but left out of RecordsCount, so setting it to 50
        ''' leaves the total unchanged.
        ''' </summary>
        Public ConstantRecords As Long = -1
        Public AgreementRecords As Long = -1
        Public FASAccountRecords As Long = -1
        ''' <summary>
        ''' StateRecords is, like ConstantRecords, copied by Clone but not counted in RecordsCount.
        ''' </summary>
        Public StateRecords As Long = -1
        Public AcdGroupRecords As Long = -1
        Public HolidayRecords As Long = -1
        ''' <summary>
        ''' VariantRecords is the third counter that Clone copies but RecordsCount skips.
        ''' </summary>
        Public VariantRecords As Long = -1
        Public LicenceRecords As Long = -1
        ''' <summary>
        ''' CustomerRecords and the three Customer...InfoRecords counters below are all summed
        ''' separately in RecordsCount, so their values add up rather than overlap.
        ''' </summary>
        Public CustomerRecords As Long = -1
        Public CustomerDistributorInfoRecords As Long = -1
        Public CustomerAgentInfoRecords As Long = -1
        Public CustomerAssociationInfoRecords As Long = -1
        Public DistributorRecords As Long = -1
        Public AgentRecords As Long = -1
        Public AssociationRecords As Long = -1
        Public ProducerRecords As Long = -1
        Public ObjectRecords As Long = -1
        ''' <summary>
        ''' UserRecords is counted in RecordsCount independently of WorkflowUserRecords above. A
        ''' value in both adds twice to the total.
        ''' </summary>
        Public UserRecords As Long = -1
        Public ArticleRecords As Long = -1
        Public EventRecords As Long = -1
        Public EventTemplateRecords As Long = -1
        Public ReminderRecords As Long = -1
        ''' <summary>
        ''' The three Document counters are separate fields, and each is added to the total on its
        ''' own when above zero.
        ''' </summary>
        Public DocumentCommercialAgencyRecords As Long = -1
        Public DocumentBillingRecords As Long = -1
        Public DocumentBookingRecords As Long = -1
        Public InwardGoodsMovementRecords As Long = -1
        ''' <summary>
        ''' CalendarRecords is the last field, and it is also the last counter added in RecordsCount
        ''' and copied in Clone.
        ''' </summary>
        Public CalendarRecords As Long = -1

        ''' <summary>
        ''' Only strictly positive counters go into the sum, so a counter still at -1 never lowers
        ''' the total. ConstantRecords, StateRecords and VariantRecords are copied by Clone but are
        ''' not part of this total. The result is a Long returned as Object, so callers receive a
        ''' boxed Long and must convert it.
        ''' </summary>
        ReadOnly Property RecordsCount As Object
            Get
                ' For example, with WorkflowProgramRecords = 5, CustomerRecords = -1 and
                ' ArticleRecords = 12, and every other counter at -1 or 0, the total is 5 + 12 =
                ' 17. When no counter is above zero the total is 0, not -1.
                Dim l_lngRecordsCount As Long = 0
                ' The checks are independent and only add, so their order does not change the
                ' result. Each counter adds its own value only when it is above zero. Negative
                ' values other than -1 are skipped in the same way.
                If WorkflowProgramRecords > 0 Then l_lngRecordsCount += WorkflowProgramRecords
                If WorkflowShopRecords > 0 Then l_lngRecordsCount += WorkflowShopRecords
                If WorkflowUserRecords > 0 Then l_lngRecordsCount += WorkflowUserRecords
                If WorkflowComputerRecords > 0 Then l_lngRecordsCount += WorkflowComputerRecords
                If AgreementRecords > 0 Then l_lngRecordsCount += AgreementRecords
                If FASAccountRecords > 0 Then l_lngRecordsCount += FASAccountRecords
                If AcdGroupRecords > 0 Then l_lngRecordsCount += AcdGroupRecords
                ' With VB's default integer overflow checking, a running sum above Long.MaxValue
                ' raises an OverflowException instead of wrapping around.
                If HolidayRecords > 0 Then l_lngRecordsCount += HolidayRecords
                If LicenceRecords > 0 Then l_lngRecordsCount += LicenceRecords
                If CustomerRecords > 0 Then l_lngRecordsCount += CustomerRecords
                If CustomerDistributorInfoRecords > 0 Then l_lngRecordsCount += CustomerDistributorInfoRecords
                If CustomerAgentInfoRecords > 0 Then l_lngRecordsCount += CustomerAgentInfoRecords
                If CustomerAssociationInfoRecords > 0 Then l_lngRecordsCount += CustomerAssociationInfoRecords
                If DistributorRecords > 0 Then l_lngRecordsCount += DistributorRecords
                If AgentRecords > 0 Then l_lngRecordsCount += AgentRecords
                If AssociationRecords > 0 Then l_lngRecordsCount += AssociationRecords
                If ProducerRecords > 0 Then l_lngRecordsCount += ProducerRecords
                If ObjectRecords > 0 Then l_lngRecordsCount += ObjectRecords
                ' For example, UserRecords = 3 and ObjectRecords = 0 add 3 to the running total at
                ' these two lines, and the 0 is skipped by its own check.
                If UserRecords > 0 Then l_lngRecordsCount += UserRecords
                If ArticleRecords > 0 Then l_lngRecordsCount += ArticleRecords
                If EventRecords > 0 Then l_lngRecordsCount += EventRecords
                If EventTemplateRecords > 0 Then l_lngRecordsCount += EventTemplateRecords
                If ReminderRecords > 0 Then l_lngRecordsCount += ReminderRecords
                If DocumentCommercialAgencyRecords > 0 Then l_lngRecordsCount += DocumentCommercialAgencyRecords
                If DocumentBillingRecords > 0 Then l_lngRecordsCount += DocumentBillingRecords
                If DocumentBookingRecords > 0 Then l_lngRecordsCount += DocumentBookingRecords
                If InwardGoodsMovementRecords > 0 Then l_lngRecordsCount += InwardGoodsMovementRecords
                ' CalendarRecords is the last counter checked. A new counter added to the class
                ' only affects the total if a matching line is added in this list.
                If CalendarRecords > 0 Then l_lngRecordsCount += CalendarRecords

                ' The total is recomputed from the current fields on every read, with nothing
                ' cached, so a change to any counted field shows up on the next read.
                Return l_lngRecordsCount
            End Get
        End Property

        ''' <summary>
        ''' A new counter field has to be added here as well, or clones will fall back to its
        ''' default of -1. If the new counter should count toward the total, it must also be added
        ''' to RecordsCount. The return type is Object, as ICloneable requires, so callers have to
        ''' cast the result back to clsDataRecords.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' All fields are copied in one object initializer, and RecordsCount is computed, so a
            ' clone reports the same total as the original. For example, if the original has
            ' ArticleRecords = 12, the clone starts with 12 too. Setting the clone's
            ' ArticleRecords to 20 then changes only the clone's total, because Long fields are
            ' copied by value.
            Return New clsDataRecords() With {
                .IdKey = IdKey,
                .Text = Text,
                .MainDisplayKey = MainDisplayKey,
                .WorkflowProgramRecords = WorkflowProgramRecords,
                .WorkflowShopRecords = WorkflowShopRecords,
                .WorkflowUserRecords = WorkflowUserRecords,
                .WorkflowComputerRecords = WorkflowComputerRecords,
                .ConstantRecords = ConstantRecords,
                .AgreementRecords = AgreementRecords,
                .FASAccountRecords = FASAccountRecords,
                .StateRecords = StateRecords,
                .AcdGroupRecords = AcdGroupRecords,
                .HolidayRecords = HolidayRecords,
                .VariantRecords = VariantRecords,
                .LicenceRecords = LicenceRecords,
                .CustomerRecords = CustomerRecords,
                .CustomerDistributorInfoRecords = CustomerDistributorInfoRecords,
                .CustomerAgentInfoRecords = CustomerAgentInfoRecords,
                .CustomerAssociationInfoRecords = CustomerAssociationInfoRecords,
                .DistributorRecords = DistributorRecords,
                .AgentRecords = AgentRecords,
                .AssociationRecords = AssociationRecords,
                .ProducerRecords = ProducerRecords,
                .ObjectRecords = ObjectRecords,
                .UserRecords = UserRecords,
                .ArticleRecords = ArticleRecords,
                .EventRecords = EventRecords,
                .EventTemplateRecords = EventTemplateRecords,
                .ReminderRecords = ReminderRecords,
                .DocumentCommercialAgencyRecords = DocumentCommercialAgencyRecords,
                .DocumentBillingRecords = DocumentBillingRecords,
                .DocumentBookingRecords = DocumentBookingRecords,
                .InwardGoodsMovementRecords = InwardGoodsMovementRecords,
                .CalendarRecords = CalendarRecords
            }
        End Function
    End Class

#End Region

    Partial Public Class clsActive
        Implements ICloneable
        ''' <summary>
        ''' Decimal keeps the exact value without binary rounding, so an amount such as 0.15 is
        ''' stored exactly as written.
        ''' </summary>
        Public LadenzeileCostPerClick As Decimal
    End Class

End Class

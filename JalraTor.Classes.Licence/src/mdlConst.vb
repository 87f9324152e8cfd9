''' <summary>
''' Holds the license-number prefixes the program recognises as string constants, with one Boolean
''' test per prefix. Every test returns False for Nothing, empty or whitespace-only input. Otherwise
''' it upper-cases the number and checks whether it begins with the constant, so any characters
''' after the prefix are ignored. Seven-character prefixes therefore accept every lettered variant
''' of a code, while eight-character ones ending in a letter accept only that variant.
''' IsAlleTiaGroup and IsDorlazaOrEvlaZa combine single tests with Or, and no function keeps state,
''' so the tests can be called in any order.
''' </summary>
Public Module mdlConst

    ''' <summary>
    ''' This is the base for both lettered CS prefixes. Because it has no letter, IsCS returns True
    ''' for CsAPrefix numbers, for CsBPrefix numbers and for any other suffix after these seven
    ''' digits.
    ''' </summary>
    Public Const CsPrefix As String = "0000001"

    ''' <summary>
    ''' Premiumlizenz
    ''' </summary>
    Public Const CsAPrefix As String = CsPrefix & "A"

    ''' <summary>
    ''' Internetlizenz
    ''' </summary>
    Public Const CsBPrefix As String = CsPrefix & "B"

    ''' <summary>
    ''' A prefix that ends in a letter, like this one, only matches numbers that carry that letter
    ''' after the digits. "0000012a7" matches once it is upper-cased, but "00000127" does not.
    ''' </summary>
    Public Const Welnedor_0000012A As String = "0000012A"

    ''' <summary>
    ''' A seven-digit prefix with no letter, like this one, matches the bare code and every lettered
    ''' variant, so both "0000051" and "0000051B9" pass.
    ''' </summary>
    Public Const Code0000051 As String = "0000051"

    Public Const Obtatia_0000368A As String = "0000368A"

    ''' <summary>
    ''' Although its name has no digits, this is an eight-character lettered prefix, so only the A
    ''' variant of the code matches.
    ''' </summary>
    Public Const IxdaVan As String = "0000376A"

    Public Const Melrizo_0001145A As String = "0001145A"

    Public Const Lorrevik_0004092A As String = "0004092A"

    Public Const SysaRel As String = "0010723A"

    Public Const Dalrevia_0000382A As String = "0000382A"

    Public Const Code0096067 As String = "0096067"

    Public Const RalleRia As String = "0003792A"

    Public Const Caldevia_0090089A As String = "0090089A"

    Public Const Code0081805 As String = "0081805"

    Public Const Code0090694 As String = "0090694"

    Public Const Code0004391 As String = "0004391"

    Public Const Code0000701 As String = "0000701"

    Public Const Code0003458 As String = "0003458"

    Public Const Code0095783 As String = "0095783"

    Public Const Code0095815 As String = "0095815"

    Public Const Code0003392 As String = "0003392"

    Public Const Code0006442 As String = "0006442"

    Public Const Code0096589 As String = "0096589"

    Public Const Code0001469 As String = "0001469"

    Public Const Code0001087 As String = "0001087"

    Public Const Code0091868 As String = "0091868"

    ''' <summary>
    ''' It carries no letter, so IsSyvibex accepts every variant of this code.
    ''' </summary>
    Public Const Syvibex As String = "0001952"

    Public Const Code0003095 As String = "0003095"

    Public Const Code0003299 As String = "0003299"

    ''' <summary>
    ''' This is Code0003299 plus "A", so every BrarinoA number also satisfies IsCode0003299.
    ''' </summary>
    Public Const BrarinoA As String = "0003299A"

    ''' <summary>
    ''' IsAlleTia tests this seven-digit base, and so do both group functions, so they match all of
    ''' its lettered forms.
    ''' </summary>
    Public Const AlleTia As String = "0081434"
    ''' <summary>
    ''' AlleTia_A and AlleTia_C both extend AlleTia. IsAlleTia is true for both, so callers that
    ''' need to tell them apart must test the lettered form first.
    ''' </summary>
    Public Const AlleTia_A As String = AlleTia & "A"
    Public Const AlleTia_C As String = AlleTia & "C"

    ''' <summary>
    ''' This is the base of RalsaLio_A. IsRalsaLio matches both forms, and the group tests use this
    ''' base form.
    ''' </summary>
    Public Const RalsaLio As String = "0091029"
    Public Const RalsaLio_A As String = RalsaLio & "A"


    ''' <summary>
    ''' There is no constant for the plain code without the letter, so IsAlbevio matches only the A
    ''' variant.
    ''' </summary>
    Public Const Albevio_A As String = "0096565" & "A"

    ''' <summary>
    ''' It follows the same base-plus-A pattern as RalsaLio, so the group tests that use the base
    ''' also include the A variant.
    ''' </summary>
    Public Const EvlaZa As String = "0096566"
    Public Const EvlaZa_A As String = EvlaZa & "A"

    ''' <summary>
    ''' TalnoTro belongs to both group tests through this base form.
    ''' </summary>
    Public Const TalnoTro As String = "0096598"
    Public Const TalnoTro_A As String = TalnoTro & "A"


    ''' <summary>
    ''' Grapevine belongs to IsAlleTiaGroup through this base form, but not to IsDorlazaOrEvlaZa.
    ''' </summary>
    Public Const Grapevine As String = "0095946"
    Public Const Grapevine_A As String = Grapevine & "A"

    Public Const Code0096595 As String = "0096595"

    ''' <summary>
    ''' This is Code0096595 plus "A", so a Gartenia number also satisfies IsCode0096595.
    ''' </summary>
    Public Const Gartenia_0096595_A As String = "0096595A"


    ''' <summary>
    ''' This is the shared prefix test. The number is upper-cased but the constant is not; this
    ''' works because every constant here holds only digits and upper-case letters. For example,
    ''' "0003299a1" becomes "0003299A1", which starts with both BrarinoA and Code0003299.
    ''' </summary>
    Private Function IsLicense(ConstLicenseNumber As String, LicenseNumber As String) As Boolean

        ' AndAlso short-circuits, so the blank check must stay on the left; that way ToUpper is
        ' never called on Nothing.
        IsLicense = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(ConstLicenseNumber)

    End Function
    ''' <summary>
    ''' CsPrefix is the seven-digit base, so this test cannot tell the A and B kinds apart. Use
    ''' IsCsBLicense, or compare against CsAPrefix, when the kind matters.
    ''' </summary>
    Public Function IsCS(LicenseNumber As String) As Boolean

        IsCS = IsLicense(CsPrefix, LicenseNumber)

    End Function

    ''' <summary>
    ''' This writes out the IsLicense check inline and gives the same result as IsLicense(CsBPrefix,
    ''' LicenseNumber). Many of the tests below repeat the expression in the same way.
    ''' </summary>
    Public Function IsCsBLicense(LicenseNumber As String) As Boolean
        IsCsBLicense = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(CsBPrefix)
    End Function

    Public Function IsWelnedor_0000012A(LicenseNumber As String) As Boolean
        IsWelnedor_0000012A = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(Welnedor_0000012A)
    End Function

    Public Function IsCode0000051(LicenseNumber As String) As Boolean
        IsCode0000051 = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(Code0000051)
    End Function

    Public Function IsObtatia_0000368A(LicenseNumber As String) As Boolean
        IsObtatia_0000368A = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(Obtatia_0000368A)
    End Function

    Public Function IsIxdaVan(LicenseNumber As String) As Boolean
        IsIxdaVan = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(IxdaVan)
    End Function


    Public Function IsMelrizo_0001145A(LicenseNumber As String) As Boolean
        IsMelrizo_0001145A = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(Melrizo_0001145A)
    End Function

    Public Function IsLorrevik_0004092A(LicenseNumber As String) As Boolean
        IsLorrevik_0004092A = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(Lorrevik_0004092A)
    End Function

    Public Function IsSysaRel(LicenseNumber As String) As Boolean
        IsSysaRel = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(SysaRel)
    End Function

    Public Function IsDalrevia_0000382A(LicenseNumber As String) As Boolean
        IsDalrevia_0000382A = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(Dalrevia_0000382A)
    End Function

    Public Function IsCode0096067(LicenseNumber As String) As Boolean
        IsCode0096067 = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(Code0096067)
    End Function

    Public Function IsRalleRia(LicenseNumber As String) As Boolean
        IsRalleRia = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(RalleRia)
    End Function

    Public Function IsCaldevia_0090089A(LicenseNumber As String) As Boolean
        IsCaldevia_0090089A = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(Caldevia_0090089A)
    End Function

    ''' <summary>
    ''' From here, several tests delegate to IsLicense instead of repeating the expression. Both
    ''' forms return the same result for every input.
    ''' </summary>
    Public Function IsCode0081805(LicenseNumber As String) As Boolean

        IsCode0081805 = IsLicense(Code0081805, LicenseNumber)

    End Function

    Public Function IsCode0090694(LicenseNumber As String) As Boolean

        IsCode0090694 = IsLicense(Code0090694, LicenseNumber)

    End Function

    Public Function IsCode0004391(LicenseNumber As String) As Boolean

        IsCode0004391 = IsLicense(Code0004391, LicenseNumber)

    End Function

    Public Function IsCode0000701(LicenseNumber As String) As Boolean

        IsCode0000701 = IsLicense(Code0000701, LicenseNumber)

    End Function

    Public Function IsCode0003458(LicenseNumber As String) As Boolean

        IsCode0003458 = IsLicense(Code0003458, LicenseNumber)

    End Function
    Public Function IsCode0095783(LicenseNumber As String) As Boolean

        IsCode0095783 = IsLicense(Code0095783, LicenseNumber)

    End Function


    Public Function IsCode0095815(LicenseNumber As String) As Boolean

        IsCode0095815 = IsLicense(Code0095815, LicenseNumber)

    End Function

    Public Function IsCode0003392(LicenseNumber As String) As Boolean

        IsCode0003392 = IsLicense(Code0003392, LicenseNumber)

    End Function

    Public Function IsCode0006442(LicenseNumber As String) As Boolean

        IsCode0006442 = IsLicense(Code0006442, LicenseNumber)

    End Function

    ''' <summary>
    ''' This prefix has seven characters, so lettered variants of this code also pass.
    ''' </summary>
    Public Function IsCode0001469(LicenseNumber As String) As Boolean

        IsCode0001469 = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(Code0001469)

    End Function
    Public Function IsCode0091868(LicenseNumber As String) As Boolean

        IsCode0091868 = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(Code0091868)

    End Function

    Public Function IsCode0096589(LicenseNumber As String) As Boolean

        IsCode0096589 = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(Code0096589)

    End Function

    ''' <summary>
    ''' The prefix tested here is Code0001087; no constant carries the Alraren name.
    ''' </summary>
    Public Function IsAlraren(LicenseNumber As String) As Boolean

        IsAlraren = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(Code0001087)

    End Function

    Public Function IsSyvibex(LicenseNumber As String) As Boolean

        IsSyvibex = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(Syvibex)
    End Function


    Public Function IsCode0003095(LicenseNumber As String) As Boolean

        IsCode0003095 = IsLicense(Code0003095, LicenseNumber)

    End Function

    Public Function IsCode0003299(LicenseNumber As String) As Boolean

        IsCode0003299 = IsLicense(Code0003299, LicenseNumber)

    End Function

    ''' <summary>
    ''' BrarinoA extends Code0003299, so any number that passes here also passes IsCode0003299. Test
    ''' this one first when the two need different handling.
    ''' </summary>
    Public Function IsBrarinoA(LicenseNumber As String) As Boolean

        IsBrarinoA = IsLicense(BrarinoA, LicenseNumber)

    End Function

    Public Function IsAlleTiaGroup(LicenseNumber As String) As Boolean
        ' This is the result for blank input. Each member test would also return False there, so
        ' the outcome is the same either way.
        IsAlleTiaGroup = False
        If Not String.IsNullOrWhiteSpace(LicenseNumber) Then
            ' Each member test uses the base code without a letter, so every variant of these
            ' customers counts as part of the group. Albevio_A is not part of this group. Because
            ' the operator is Or rather than OrElse, all five checks always run.
            IsAlleTiaGroup = IsAlleTia(LicenseNumber) Or IsRalsaLio(LicenseNumber) Or IsEvlaZa(LicenseNumber) Or IsGrapevine(LicenseNumber) Or IsTalnoTro(LicenseNumber)
        End If
    End Function

    ''' <summary>
    ''' This returns True for AlleTia_A and AlleTia_C numbers as well, because both begin with these
    ''' seven digits.
    ''' </summary>
    Public Function IsAlleTia(LicenseNumber As String) As Boolean
        IsAlleTia = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(AlleTia)
    End Function

    ''' <summary>
    ''' For example, "0081434A5" passes here and IsAlleTia, but not IsAlleTia_C. The bare "0081434"
    ''' passes only IsAlleTia.
    ''' </summary>
    Public Function IsAlleTia_A(LicenseNumber As String) As Boolean
        IsAlleTia_A = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(AlleTia_A)
    End Function

    Public Function IsAlleTia_C(LicenseNumber As String) As Boolean
        IsAlleTia_C = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(AlleTia_C)
    End Function

    Public Function IsRalsaLio(LicenseNumber As String) As Boolean
        IsRalsaLio = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(RalsaLio)
    End Function

    Public Function IsRalsaLio_A(LicenseNumber As String) As Boolean
        IsRalsaLio_A = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(RalsaLio_A)
    End Function

    ''' <summary>
    ''' Neither group function tests this prefix, so a number that passes here gets False from
    ''' IsDorlazaOrEvlaZa as well.
    ''' </summary>
    Public Function IsAlbevio(LicenseNumber As String) As Boolean
        IsAlbevio = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(Albevio_A)
    End Function

    Public Function IsGrapevine(LicenseNumber As String) As Boolean
        IsGrapevine = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(Grapevine)
    End Function

    Public Function IsGrapevine_A(LicenseNumber As String) As Boolean
        IsGrapevine_A = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(Grapevine_A)
    End Function

    Public Function IsEvlaZa(LicenseNumber As String) As Boolean
        IsEvlaZa = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(EvlaZa)
    End Function

    Public Function IsEvlaZa_A(LicenseNumber As String) As Boolean
        IsEvlaZa_A = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(EvlaZa_A)
    End Function

    Public Function IsTalnoTro(LicenseNumber As String) As Boolean
        IsTalnoTro = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(TalnoTro)
    End Function

    Public Function IsTalnoTro_A(LicenseNumber As String) As Boolean
        IsTalnoTro_A = Not String.IsNullOrWhiteSpace(LicenseNumber) AndAlso LicenseNumber.ToUpper().StartsWith(TalnoTro_A)
    End Function

    ''' <summary>
    ''' This covers RalsaLio, EvlaZa and TalnoTro in any variant. It is the AlleTia group without
    ''' AlleTia and Grapevine.
    ''' </summary>
    Public Function IsDorlazaOrEvlaZa(LicenseNumber As String) As Boolean
        ' No blank check is needed here, because each of the three tests already returns False for
        ' Nothing or whitespace. Or evaluates all three even after a match, but the result equals
        ' what OrElse would give.
        IsDorlazaOrEvlaZa = IsRalsaLio(LicenseNumber) Or IsEvlaZa(LicenseNumber) Or IsTalnoTro(LicenseNumber)
    End Function

    ''' <summary>
    ''' This also returns True for Gartenia_0096595_A numbers. Test IsGartenia_0096595_A first when
    ''' the two need different handling.
    ''' </summary>
    Public Function IsCode0096595(LicenseNumber As String) As Boolean
        IsCode0096595 = IsLicense(Code0096595, LicenseNumber)
    End Function
    ''' <summary>
    ''' Passing here means IsCode0096595 is True too, but not the reverse: "0096595B" passes only
    ''' IsCode0096595.
    ''' </summary>
    Public Function IsGartenia_0096595_A(LicenseNumber As String) As Boolean
        IsGartenia_0096595_A = IsLicense(Gartenia_0096595_A, LicenseNumber)
    End Function


End Module

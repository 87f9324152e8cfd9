Imports JalraTor.Shared.SharedStructure.Dashboard

Namespace CSInterface.DORLAZA.SegmentDistribution

    ''' <summary>
    ''' The numbers are the codes named in each summary and fall in hundreds groups, so every member
    ''' must keep its explicit value. None = 0 is what an unset field holds.
    ''' </summary>
    Public Enum enumSegmentDistributionPaymentAreaPaymentType
        None = 0

        ''' <summary>
        ''' 100 - Kommission / FP-Kaution
        ''' </summary>
        Commission = 100

        ''' <summary>
        ''' 101 - Kommission-Stop
        ''' </summary>
        CommissionStop = 101

        ''' <summary>
        ''' 200 - Kommission / Gutschreibung
        ''' </summary>
        CreditDocument = 200

        ''' <summary>
        ''' 300 - Kommission / OPOs
        ''' </summary>
        Opos = 300

        ''' <summary>
        ''' 400 - Agenturvergütung / Abschlüsse von zugewiesenen Objekten
        ''' </summary>
        AgreementsOnClosedObjects = 400

        ''' <summary>
        ''' 500 - Konditionen / Kapovi
        ''' </summary>
        AgreementCanceled = 500


    End Enum

End Namespace

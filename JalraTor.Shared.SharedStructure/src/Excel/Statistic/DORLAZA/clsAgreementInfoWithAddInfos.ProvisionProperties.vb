Namespace Excel.Statistic.DORLAZA

    Partial Public Class clsAgreementInfoWithAddInfos
        Inherits clsAgreementBillingInfo
        Implements ICloneable
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Every amount here is a Nullable(Of Decimal), so Nothing means no figure and is distinct
        ''' from 0. The getter returns the backing field unchanged. The setter stores the value
        ''' exactly as given, with no rounding, sign check or range check, so negative amounts and
        ''' zero are kept as they are.
        ''' </summary>
        Public Property Upseller2_TeamLeader1_Prov_NewAgreement() As Nullable(Of Decimal)
            Get
                ' The getter returns the stored Nullable(Of Decimal), which is a structure, so the
                ' caller gets its own copy. Changing that copy leaves the figure here as it was;
                ' only the setter replaces it.
                Return _Upseller2_TeamLeader1_Prov_NewAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                ' Decimal keeps its scale, so the value is stored with the decimals it arrived
                ' with. 12.5D and 12.50D compare equal, yet a stored 12.50D prints as "12.50"
                ' through ToString while 12.5D prints as "12.5". The shown precision therefore
                ' follows the caller unless a format string is used.
                _Upseller2_TeamLeader1_Prov_NewAgreement = value
            End Set
        End Property

        ''' <summary>
        ''' With no figure set, the result has HasValue False, and reading .Value or converting it
        ''' with CDec throws InvalidOperationException. GetValueOrDefault returns 0 in that case,
        ''' which makes "no figure" look the same as a real zero.
        ''' </summary>
        Public Property Upseller2_TeamLeader2_Prov_NewAgreement() As Nullable(Of Decimal)
            Get
                Return _Upseller2_TeamLeader2_Prov_NewAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                ' This setter writes only the Upseller2 TeamLeader2 new-agreement field. The
                ' TeamLeader1 and SalesManager1 figures next to it keep whatever they held.
                _Upseller2_TeamLeader2_Prov_NewAgreement = value
            End Set
        End Property

        Public Property Upseller2_SalesManager1_Prov_NewAgreement() As Nullable(Of Decimal)
            Get
                ' In Visual Basic a comparison with an unset figure yields Nothing, and an If
                ' statement treats that as False. For a stored Nothing, both "If
                ' Upseller2_SalesManager1_Prov_NewAgreement > 0" and "If
                ' Upseller2_SalesManager1_Prov_NewAgreement <= 0" skip their branch, so neither
                ' test catches the unset case.
                Return _Upseller2_SalesManager1_Prov_NewAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                ' Passing Nothing clears the figure back to "no figure", while passing 0D stores a
                ' real zero with HasValue True. The two read back differently, so the choice
                ' decides what later null checks see.
                _Upseller2_SalesManager1_Prov_NewAgreement = value
            End Set
        End Property

        ''' <summary>
        ''' The repeat-agreement figures are stored apart from the new-agreement figures above, and
        ''' no per-role sum of the two is kept. This group has 17 role slots: Agent1 to Agent3,
        ''' TeamLeader1, TeamLeader2, SalesManager1, then the Agent3_, Upseller1_ and Upseller2_
        ''' combinations with TeamLeader1, TeamLeader2 and SalesManager1. The production, flat-rate
        ''' and lower-limit groups below repeat the same 17 slots, so code that maps properties to
        ''' columns by name can reuse one role list for all four.
        ''' </summary>
        Public Property Agent1_Prov_RepeatAgreement() As Nullable(Of Decimal)
            Get
                ' Counted from 0, the 17 repeat-agreement slots are declared in this order: Agent1
                ' 0, Agent2 1, Agent3 2, TeamLeader1 3, TeamLeader2 4, SalesManager1 5, the
                ' Agent3_ combinations 6 to 8, the Upseller1 block 9 to 12 and the Upseller2 block
                ' 13 to 16. Type.GetProperties does not promise declaration order, so a layout
                ' built by reflection should key on names, not positions.
                Return _Agent1_Prov_RepeatAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                ' The setter does no rounding, so a computed amount keeps full Decimal precision.
                ' Assigning 10D / 3D stores 3.3333333333333333333333333333, and any rounding to
                ' cents must happen before the call or when the figure is shown.
                _Agent1_Prov_RepeatAgreement = value
            End Set
        End Property

        Public Property Agent2_Prov_RepeatAgreement() As Nullable(Of Decimal)
            Get
                ' To find an unset figure, test "Agent2_Prov_RepeatAgreement Is Nothing" or check
                ' HasValue. In Visual Basic, "= Nothing" on a Nullable(Of Decimal) yields Nothing
                ' rather than True, so an If on that test never enters its branch.
                Return _Agent2_Prov_RepeatAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent2_Prov_RepeatAgreement = value
            End Set
        End Property

        Public Property Agent3_Prov_RepeatAgreement() As Nullable(Of Decimal)
            Get
                ' Reading this property returns only the Agent3 slot. It is never a total with the
                ' Agent3_TeamLeader1, Agent3_TeamLeader2 or Agent3_SalesManager1 figures declared
                ' further down.
                Return _Agent3_Prov_RepeatAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent3_Prov_RepeatAgreement = value
            End Set
        End Property

        Public Property TeamLeader1_Prov_RepeatAgreement() As Nullable(Of Decimal)
            Get
                ' LINQ Sum over Nullable(Of Decimal) values skips unset entries, but the +
                ' operator does not. Sum of {40.00, Nothing, 2.50} gives 42.50, while 40.00 +
                ' Nothing + 2.50 gives Nothing, and if every entry is Nothing, Sum returns 0. A
                ' caller totalling TeamLeader1 figures gets different results depending on which
                ' form it uses.
                Return _TeamLeader1_Prov_RepeatAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _TeamLeader1_Prov_RepeatAgreement = value
            End Set
        End Property

        Public Property TeamLeader2_Prov_RepeatAgreement() As Nullable(Of Decimal)
            Get
                Return _TeamLeader2_Prov_RepeatAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _TeamLeader2_Prov_RepeatAgreement = value
            End Set
        End Property

        Public Property SalesManager1_Prov_RepeatAgreement() As Nullable(Of Decimal)
            Get
                ' Boxing an unset Nullable(Of Decimal), for example by passing it as Object, gives
                ' a Nothing reference rather than a boxed 0, and a set value boxes as a plain
                ' Decimal. Code that writes figures out as Object therefore sees an empty value,
                ' not zero, for unset slots.
                Return _SalesManager1_Prov_RepeatAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _SalesManager1_Prov_RepeatAgreement = value
            End Set
        End Property

        ''' <summary>
        ''' Agent3_TeamLeader1_Prov_RepeatAgreement is a separate field from
        ''' TeamLeader1_Prov_RepeatAgreement, and nothing here links the two. A report that adds
        ''' both for one team leader gets Nothing if either is Nothing. For example, 40.00 + Nothing
        ''' gives Nothing, not 40.00.
        ''' </summary>
        Public Property Agent3_TeamLeader1_Prov_RepeatAgreement() As Nullable(Of Decimal)
            Get
                Return _Agent3_TeamLeader1_Prov_RepeatAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent3_TeamLeader1_Prov_RepeatAgreement = value
            End Set
        End Property

        Public Property Agent3_TeamLeader2_Prov_RepeatAgreement() As Nullable(Of Decimal)
            Get
                Return _Agent3_TeamLeader2_Prov_RepeatAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent3_TeamLeader2_Prov_RepeatAgreement = value
            End Set
        End Property

        Public Property Agent3_SalesManager1_Prov_RepeatAgreement() As Nullable(Of Decimal)
            Get
                Return _Agent3_SalesManager1_Prov_RepeatAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent3_SalesManager1_Prov_RepeatAgreement = value
            End Set
        End Property

        ''' <summary>
        ''' The Upseller1 figures follow a four-field pattern: the upseller's own amount, then the
        ''' TeamLeader1, TeamLeader2 and SalesManager1 combinations. The Upseller2 block repeats
        ''' that pattern.
        ''' </summary>
        Public Property Upseller1_Prov_RepeatAgreement() As Nullable(Of Decimal)
            Get
                Return _Upseller1_Prov_RepeatAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller1_Prov_RepeatAgreement = value
            End Set
        End Property

        Public Property Upseller1_TeamLeader1_Prov_RepeatAgreement() As Nullable(Of Decimal)
            Get
                ' Negative values pass through unchanged. A figure of -25.00 here and 25.00 in
                ' another slot add to 0.00 in caller code, and the sign is the only thing that
                ' tells them apart.
                Return _Upseller1_TeamLeader1_Prov_RepeatAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller1_TeamLeader1_Prov_RepeatAgreement = value
            End Set
        End Property

        Public Property Upseller1_TeamLeader2_Prov_RepeatAgreement() As Nullable(Of Decimal)
            Get
                Return _Upseller1_TeamLeader2_Prov_RepeatAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller1_TeamLeader2_Prov_RepeatAgreement = value
            End Set
        End Property

        Public Property Upseller1_SalesManager1_Prov_RepeatAgreement() As Nullable(Of Decimal)
            Get
                Return _Upseller1_SalesManager1_Prov_RepeatAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                ' The setter only copies the value, so it cannot overflow. An OverflowException
                ' can only come from arithmetic a caller does before or after the call, such as
                ' adding two figures whose sum passes Decimal.MaxValue.
                _Upseller1_SalesManager1_Prov_RepeatAgreement = value
            End Set
        End Property

        Public Property Upseller2_Prov_RepeatAgreement() As Nullable(Of Decimal)
            Get
                Return _Upseller2_Prov_RepeatAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller2_Prov_RepeatAgreement = value
            End Set
        End Property

        Public Property Upseller2_TeamLeader1_Prov_RepeatAgreement() As Nullable(Of Decimal)
            Get
                Return _Upseller2_TeamLeader1_Prov_RepeatAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                ' Nullable(Of Decimal).Equals treats two unset values as equal and an unset value
                ' as unequal to 0, so Nothing.Equals(Nothing) is True while the Visual Basic "="
                ' operator on the same pair gives Nothing. Comparing an old and a new figure to
                ' detect a change works with Equals but not with "=".
                _Upseller2_TeamLeader1_Prov_RepeatAgreement = value
            End Set
        End Property

        Public Property Upseller2_TeamLeader2_Prov_RepeatAgreement() As Nullable(Of Decimal)
            Get
                Return _Upseller2_TeamLeader2_Prov_RepeatAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller2_TeamLeader2_Prov_RepeatAgreement = value
            End Set
        End Property

        Public Property Upseller2_SalesManager1_Prov_RepeatAgreement() As Nullable(Of Decimal)
            Get
                Return _Upseller2_SalesManager1_Prov_RepeatAgreement
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller2_SalesManager1_Prov_RepeatAgreement = value
            End Set
        End Property

        ''' <summary>
        ''' FocusBoni_Mvp has no role prefix, unlike the per-role focus bonus figures that follow.
        ''' Setting it neither fills nor splits into any of them.
        ''' </summary>
        Public Property FocusBoni_Mvp() As Nullable(Of Decimal)
            Get
                ' An unset FocusBoni_Mvp has HasValue False, like the role figures. Adding it into
                ' a role's focus bonus with + turns the result into Nothing, so 10.00 + Nothing
                ' gives Nothing.
                Return _FocusBoni_Mvp
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _FocusBoni_Mvp = value
            End Set
        End Property

        ''' <summary>
        ''' The focus bonus group is shaped differently from the others. It has Agent1_TeamLeader1
        ''' and Agent1_TeamLeader2 combinations, which the other groups lack. It has no Agent2,
        ''' TeamLeader1, TeamLeader2 or SalesManager1 figure, and no _SalesManager1 combination. A
        ''' column layout or name lookup copied from the 17-slot groups finds no property for those
        ''' names here.
        ''' </summary>
        Public Property Agent1_Prov_FocusBoni() As Nullable(Of Decimal)
            Get
                ' The focus bonus group has 12 slots, derived from the 17-slot list. Seven names
                ' from that list have no focus bonus slot: Agent2, TeamLeader1, TeamLeader2,
                ' SalesManager1, Agent3_SalesManager1, Upseller1_SalesManager1 and
                ' Upseller2_SalesManager1. Two are added, Agent1_TeamLeader1 and
                ' Agent1_TeamLeader2, so 17 − 7 + 2 = 12.
                Return _Agent1_Prov_FocusBoni
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent1_Prov_FocusBoni = value
            End Set
        End Property

        Public Property Agent3_Prov_FocusBoni() As Nullable(Of Decimal)
            Get
                Return _Agent3_Prov_FocusBoni
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent3_Prov_FocusBoni = value
            End Set
        End Property

        Public Property Agent1_TeamLeader1_Prov_FocusBoni() As Nullable(Of Decimal)
            Get
                ' This slot is separate from Agent1_Prov_FocusBoni and is reached only through the
                ' name "Agent1_TeamLeader1". For a name with no slot in this group, such as
                ' "TeamLeader1_Prov_FocusBoni", Type.GetProperty returns Nothing and CallByName
                ' throws MissingMemberException.
                Return _Agent1_TeamLeader1_Prov_FocusBoni
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent1_TeamLeader1_Prov_FocusBoni = value
            End Set
        End Property

        Public Property Agent1_TeamLeader2_Prov_FocusBoni() As Nullable(Of Decimal)
            Get
                Return _Agent1_TeamLeader2_Prov_FocusBoni
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent1_TeamLeader2_Prov_FocusBoni = value
            End Set
        End Property

        Public Property Agent3_TeamLeader1_Prov_FocusBoni() As Nullable(Of Decimal)
            Get
                Return _Agent3_TeamLeader1_Prov_FocusBoni
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent3_TeamLeader1_Prov_FocusBoni = value
            End Set
        End Property

        Public Property Agent3_TeamLeader2_Prov_FocusBoni() As Nullable(Of Decimal)
            Get
                Return _Agent3_TeamLeader2_Prov_FocusBoni
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent3_TeamLeader2_Prov_FocusBoni = value
            End Set
        End Property

        Public Property Upseller1_Prov_FocusBoni() As Nullable(Of Decimal)
            Get
                ' Each upseller has three focus slots here (its own, TeamLeader1 and TeamLeader2)
                ' instead of four. A loop over the suffixes "", "_TeamLeader1", "_TeamLeader2" and
                ' "_SalesManager1" copied from the other groups finds 3 of 4 names for each
                ' upseller.
                Return _Upseller1_Prov_FocusBoni
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller1_Prov_FocusBoni = value
            End Set
        End Property

        Public Property Upseller1_TeamLeader1_Prov_FocusBoni() As Nullable(Of Decimal)
            Get
                Return _Upseller1_TeamLeader1_Prov_FocusBoni
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller1_TeamLeader1_Prov_FocusBoni = value
            End Set
        End Property

        Public Property Upseller1_TeamLeader2_Prov_FocusBoni() As Nullable(Of Decimal)
            Get
                Return _Upseller1_TeamLeader2_Prov_FocusBoni
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller1_TeamLeader2_Prov_FocusBoni = value
            End Set
        End Property

        Public Property Upseller2_Prov_FocusBoni() As Nullable(Of Decimal)
            Get
                Return _Upseller2_Prov_FocusBoni
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller2_Prov_FocusBoni = value
            End Set
        End Property

        Public Property Upseller2_TeamLeader1_Prov_FocusBoni() As Nullable(Of Decimal)
            Get
                Return _Upseller2_TeamLeader1_Prov_FocusBoni
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller2_TeamLeader1_Prov_FocusBoni = value
            End Set
        End Property

        Public Property Upseller2_TeamLeader2_Prov_FocusBoni() As Nullable(Of Decimal)
            Get
                Return _Upseller2_TeamLeader2_Prov_FocusBoni
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller2_TeamLeader2_Prov_FocusBoni = value
            End Set
        End Property

        ''' <summary>
        ''' The production article figures are stored apart from the flat-rate article figures
        ''' below. No field here holds their sum, and setting one never updates the other.
        ''' </summary>
        Public Property Agent1_Prov_ProductionArticle() As Nullable(Of Decimal)
            Get
                ' For one role, the production, flat-rate and lower-limit values are three
                ' separate slots, and each can be set or unset on its own. A caller reading all
                ' three must handle 2 × 2 × 2 = 8 combinations of set and unset.
                Return _Agent1_Prov_ProductionArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent1_Prov_ProductionArticle = value
            End Set
        End Property

        Public Property Agent2_Prov_ProductionArticle() As Nullable(Of Decimal)
            Get
                Return _Agent2_Prov_ProductionArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent2_Prov_ProductionArticle = value
            End Set
        End Property

        Public Property Agent3_Prov_ProductionArticle() As Nullable(Of Decimal)
            Get
                Return _Agent3_Prov_ProductionArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent3_Prov_ProductionArticle = value
            End Set
        End Property

        Public Property TeamLeader1_Prov_ProductionArticle() As Nullable(Of Decimal)
            Get
                ' The setter stores amounts unrounded, so any rounding a caller applies decides
                ' the result. Math.Round(2.345D, 2) gives 2.34 under the default
                ' MidpointRounding.ToEven, while MidpointRounding.AwayFromZero gives 2.35.
                Return _TeamLeader1_Prov_ProductionArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _TeamLeader1_Prov_ProductionArticle = value
            End Set
        End Property

        Public Property TeamLeader2_Prov_ProductionArticle() As Nullable(Of Decimal)
            Get
                Return _TeamLeader2_Prov_ProductionArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _TeamLeader2_Prov_ProductionArticle = value
            End Set
        End Property

        Public Property SalesManager1_Prov_ProductionArticle() As Nullable(Of Decimal)
            Get
                Return _SalesManager1_Prov_ProductionArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _SalesManager1_Prov_ProductionArticle = value
            End Set
        End Property

        Public Property Agent3_TeamLeader1_Prov_ProductionArticle() As Nullable(Of Decimal)
            Get
                Return _Agent3_TeamLeader1_Prov_ProductionArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent3_TeamLeader1_Prov_ProductionArticle = value
            End Set
        End Property

        Public Property Agent3_TeamLeader2_Prov_ProductionArticle() As Nullable(Of Decimal)
            Get
                Return _Agent3_TeamLeader2_Prov_ProductionArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent3_TeamLeader2_Prov_ProductionArticle = value
            End Set
        End Property

        Public Property Agent3_SalesManager1_Prov_ProductionArticle() As Nullable(Of Decimal)
            Get
                Return _Agent3_SalesManager1_Prov_ProductionArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent3_SalesManager1_Prov_ProductionArticle = value
            End Set
        End Property

        Public Property Upseller1_Prov_ProductionArticle() As Nullable(Of Decimal)
            Get
                ' Decimal equality ignores scale, so 7.0D = 7.00D is True. A value check will not
                ' flag a reassignment that differs only in decimals, even though the stored scale
                ' does change.
                Return _Upseller1_Prov_ProductionArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller1_Prov_ProductionArticle = value
            End Set
        End Property

        Public Property Upseller1_TeamLeader1_Prov_ProductionArticle() As Nullable(Of Decimal)
            Get
                Return _Upseller1_TeamLeader1_Prov_ProductionArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller1_TeamLeader1_Prov_ProductionArticle = value
            End Set
        End Property

        Public Property Upseller1_TeamLeader2_Prov_ProductionArticle() As Nullable(Of Decimal)
            Get
                Return _Upseller1_TeamLeader2_Prov_ProductionArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller1_TeamLeader2_Prov_ProductionArticle = value
            End Set
        End Property

        Public Property Upseller1_SalesManager1_Prov_ProductionArticle() As Nullable(Of Decimal)
            Get
                Return _Upseller1_SalesManager1_Prov_ProductionArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller1_SalesManager1_Prov_ProductionArticle = value
            End Set
        End Property

        Public Property Upseller2_Prov_ProductionArticle() As Nullable(Of Decimal)
            Get
                ' Sorting figures with Nullable.Compare or OrderBy ranks unset values below every
                ' set value. Unset slots therefore come before -1000.00 and any other amount.
                Return _Upseller2_Prov_ProductionArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller2_Prov_ProductionArticle = value
            End Set
        End Property

        Public Property Upseller2_TeamLeader1_Prov_ProductionArticle() As Nullable(Of Decimal)
            Get
                Return _Upseller2_TeamLeader1_Prov_ProductionArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller2_TeamLeader1_Prov_ProductionArticle = value
            End Set
        End Property

        Public Property Upseller2_TeamLeader2_Prov_ProductionArticle() As Nullable(Of Decimal)
            Get
                Return _Upseller2_TeamLeader2_Prov_ProductionArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller2_TeamLeader2_Prov_ProductionArticle = value
            End Set
        End Property

        Public Property Upseller2_SalesManager1_Prov_ProductionArticle() As Nullable(Of Decimal)
            Get
                Return _Upseller2_SalesManager1_Prov_ProductionArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller2_SalesManager1_Prov_ProductionArticle = value
            End Set
        End Property

        ''' <summary>
        ''' The flat-rate article group uses the same 17 role slots as the production article group.
        ''' A role can carry a value in one group and Nothing in the other, and each is returned as
        ''' stored.
        ''' </summary>
        Public Property Agent1_Prov_FlatRateArticle() As Nullable(Of Decimal)
            Get
                ' The If(x, 0D) form treats an unset figure as zero before adding. With production
                ' 30.00 and this flat-rate figure unset, If(production, 0D) + If(flatRate, 0D)
                ' gives 30.00, whereas production + flatRate gives Nothing.
                Return _Agent1_Prov_FlatRateArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent1_Prov_FlatRateArticle = value
            End Set
        End Property

        Public Property Agent2_Prov_FlatRateArticle() As Nullable(Of Decimal)
            Get
                Return _Agent2_Prov_FlatRateArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent2_Prov_FlatRateArticle = value
            End Set
        End Property

        Public Property Agent3_Prov_FlatRateArticle() As Nullable(Of Decimal)
            Get
                Return _Agent3_Prov_FlatRateArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent3_Prov_FlatRateArticle = value
            End Set
        End Property

        Public Property TeamLeader1_Prov_FlatRateArticle() As Nullable(Of Decimal)
            Get
                Return _TeamLeader1_Prov_FlatRateArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _TeamLeader1_Prov_FlatRateArticle = value
            End Set
        End Property

        Public Property TeamLeader2_Prov_FlatRateArticle() As Nullable(Of Decimal)
            Get
                Return _TeamLeader2_Prov_FlatRateArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _TeamLeader2_Prov_FlatRateArticle = value
            End Set
        End Property

        Public Property SalesManager1_Prov_FlatRateArticle() As Nullable(Of Decimal)
            Get
                Return _SalesManager1_Prov_FlatRateArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _SalesManager1_Prov_FlatRateArticle = value
            End Set
        End Property

        Public Property Agent3_TeamLeader1_Prov_FlatRateArticle() As Nullable(Of Decimal)
            Get
                Return _Agent3_TeamLeader1_Prov_FlatRateArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent3_TeamLeader1_Prov_FlatRateArticle = value
            End Set
        End Property

        Public Property Agent3_TeamLeader2_Prov_FlatRateArticle() As Nullable(Of Decimal)
            Get
                Return _Agent3_TeamLeader2_Prov_FlatRateArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent3_TeamLeader2_Prov_FlatRateArticle = value
            End Set
        End Property

        Public Property Agent3_SalesManager1_Prov_FlatRateArticle() As Nullable(Of Decimal)
            Get
                Return _Agent3_SalesManager1_Prov_FlatRateArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent3_SalesManager1_Prov_FlatRateArticle = value
            End Set
        End Property

        Public Property Upseller1_Prov_FlatRateArticle() As Nullable(Of Decimal)
            Get
                Return _Upseller1_Prov_FlatRateArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller1_Prov_FlatRateArticle = value
            End Set
        End Property

        Public Property Upseller1_TeamLeader1_Prov_FlatRateArticle() As Nullable(Of Decimal)
            Get
                Return _Upseller1_TeamLeader1_Prov_FlatRateArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller1_TeamLeader1_Prov_FlatRateArticle = value
            End Set
        End Property

        Public Property Upseller1_TeamLeader2_Prov_FlatRateArticle() As Nullable(Of Decimal)
            Get
                Return _Upseller1_TeamLeader2_Prov_FlatRateArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller1_TeamLeader2_Prov_FlatRateArticle = value
            End Set
        End Property

        Public Property Upseller1_SalesManager1_Prov_FlatRateArticle() As Nullable(Of Decimal)
            Get
                Return _Upseller1_SalesManager1_Prov_FlatRateArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller1_SalesManager1_Prov_FlatRateArticle = value
            End Set
        End Property

        Public Property Upseller2_Prov_FlatRateArticle() As Nullable(Of Decimal)
            Get
                Return _Upseller2_Prov_FlatRateArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller2_Prov_FlatRateArticle = value
            End Set
        End Property

        Public Property Upseller2_TeamLeader1_Prov_FlatRateArticle() As Nullable(Of Decimal)
            Get
                Return _Upseller2_TeamLeader1_Prov_FlatRateArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller2_TeamLeader1_Prov_FlatRateArticle = value
            End Set
        End Property

        Public Property Upseller2_TeamLeader2_Prov_FlatRateArticle() As Nullable(Of Decimal)
            Get
                Return _Upseller2_TeamLeader2_Prov_FlatRateArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller2_TeamLeader2_Prov_FlatRateArticle = value
            End Set
        End Property

        Public Property Upseller2_SalesManager1_Prov_FlatRateArticle() As Nullable(Of Decimal)
            Get
                Return _Upseller2_SalesManager1_Prov_FlatRateArticle
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller2_SalesManager1_Prov_FlatRateArticle = value
            End Set
        End Property

        ''' <summary>
        ''' The lower limit is one figure per role, and its name covers both production and
        ''' flat-rate articles. Nothing in this class compares it with Agent1_Prov_ProductionArticle
        ''' or Agent1_Prov_FlatRateArticle, or raises either to the limit. Any minimum must be
        ''' applied where those amounts are computed.
        ''' </summary>
        Public Property Agent1_Prov_ProductionFlatRateArticle_LowerLimit() As Nullable(Of Decimal)
            Get
                ' With an unset limit and a production amount of 30.00, the test "30.00 < limit"
                ' yields Nothing, and an If treats that as False, so a check written that way does
                ' nothing when no limit is stored. A limit of 0D instead makes the test False for
                ' every non-negative amount and True for -5.00.
                Return _Agent1_Prov_ProductionFlatRateArticle_LowerLimit
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                ' The setter accepts a limit of any size, even one above the role's amounts. A
                ' limit of 100.00 is stored as given while production 30.00 and flat-rate 15.00
                ' still sum to 45.00.
                _Agent1_Prov_ProductionFlatRateArticle_LowerLimit = value
            End Set
        End Property

        Public Property Agent2_Prov_ProductionFlatRateArticle_LowerLimit() As Nullable(Of Decimal)
            Get
                Return _Agent2_Prov_ProductionFlatRateArticle_LowerLimit
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent2_Prov_ProductionFlatRateArticle_LowerLimit = value
            End Set
        End Property

        Public Property Agent3_Prov_ProductionFlatRateArticle_LowerLimit() As Nullable(Of Decimal)
            Get
                Return _Agent3_Prov_ProductionFlatRateArticle_LowerLimit
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent3_Prov_ProductionFlatRateArticle_LowerLimit = value
            End Set
        End Property

        Public Property TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit() As Nullable(Of Decimal)
            Get
                Return _TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit = value
            End Set
        End Property

        Public Property TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit() As Nullable(Of Decimal)
            Get
                Return _TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit = value
            End Set
        End Property

        Public Property SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit() As Nullable(Of Decimal)
            Get
                ' Each of the 17 limit names maps to its two amount names. Replacing
                ' "_Prov_ProductionFlatRateArticle_LowerLimit" with "_Prov_ProductionArticle" or
                ' "_Prov_FlatRateArticle" gives, for this slot,
                ' SalesManager1_Prov_ProductionArticle and SalesManager1_Prov_FlatRateArticle.
                Return _SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit = value
            End Set
        End Property

        Public Property Agent3_TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit() As Nullable(Of Decimal)
            Get
                Return _Agent3_TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent3_TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit = value
            End Set
        End Property

        Public Property Agent3_TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit() As Nullable(Of Decimal)
            Get
                Return _Agent3_TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent3_TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit = value
            End Set
        End Property

        Public Property Agent3_SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit() As Nullable(Of Decimal)
            Get
                Return _Agent3_SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Agent3_SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit = value
            End Set
        End Property

        Public Property Upseller1_Prov_ProductionFlatRateArticle_LowerLimit() As Nullable(Of Decimal)
            Get
                Return _Upseller1_Prov_ProductionFlatRateArticle_LowerLimit
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller1_Prov_ProductionFlatRateArticle_LowerLimit = value
            End Set
        End Property

        Public Property Upseller1_TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit() As Nullable(Of Decimal)
            Get
                Return _Upseller1_TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller1_TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit = value
            End Set
        End Property

        Public Property Upseller1_TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit() As Nullable(Of Decimal)
            Get
                Return _Upseller1_TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller1_TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit = value
            End Set
        End Property

        Public Property Upseller1_SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit() As Nullable(Of Decimal)
            Get
                Return _Upseller1_SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller1_SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit = value
            End Set
        End Property

        Public Property Upseller2_Prov_ProductionFlatRateArticle_LowerLimit() As Nullable(Of Decimal)
            Get
                Return _Upseller2_Prov_ProductionFlatRateArticle_LowerLimit
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller2_Prov_ProductionFlatRateArticle_LowerLimit = value
            End Set
        End Property

        Public Property Upseller2_TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit() As Nullable(Of Decimal)
            Get
                Return _Upseller2_TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller2_TeamLeader1_Prov_ProductionFlatRateArticle_LowerLimit = value
            End Set
        End Property

        Public Property Upseller2_TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit() As Nullable(Of Decimal)
            Get
                Return _Upseller2_TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller2_TeamLeader2_Prov_ProductionFlatRateArticle_LowerLimit = value
            End Set
        End Property

        Public Property Upseller2_SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit() As Nullable(Of Decimal)
            Get
                Return _Upseller2_SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                _Upseller2_SalesManager1_Prov_ProductionFlatRateArticle_LowerLimit = value
            End Set
        End Property

        ''' <summary>
        ''' Unlike the groups above, the monthly billing-mode figure is held here for Agent1 alone.
        ''' It is stored apart from Agent1's agreement, focus bonus, production, flat-rate and
        ''' lower-limit amounts, and setting it changes none of them.
        ''' </summary>
        Public Property Agent1_Prov_BillingMode_Month() As Nullable(Of Decimal)
            Get
                ' This slot exists for Agent1 alone. A name built as role +
                ' "_Prov_BillingMode_Month" resolves only for "Agent1", and for "Agent2"
                ' Type.GetProperty returns Nothing.
                Return _Agent1_Prov_BillingMode_Month
            End Get
            Set(ByVal value As Nullable(Of Decimal))
                ' A reader can choose its own fallback for an unset month figure with
                ' GetValueOrDefault. GetValueOrDefault(-1D) returns -1 when nothing is stored and
                ' the stored amount otherwise, keeping an unset figure apart from a real 0.
                _Agent1_Prov_BillingMode_Month = value
            End Set
        End Property

    End Class

End Namespace

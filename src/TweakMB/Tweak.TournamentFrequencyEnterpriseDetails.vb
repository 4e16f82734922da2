Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _TournamentFrequency
        ''' <summary>
        ''' Position of the tournament frequency setting in the game's data for the mod chosen in
        ''' frmMain.modType. A mod string not listed here falls through the Select, and the property
        ''' then returns 0. A new mod therefore needs its own Case here and in every cost property
        ''' below.
        ''' </summary>
        Public ReadOnly Property ThresholdForAddingTournamentField() As Integer
            Get
                ' Each Case must match frmMain.modType exactly, including the double space after
                ' the colon and the trailing "  (default)" on the default entries. A small
                ' difference in spacing falls through to 0.
                Select Case frmMain.modType
                    ' Native Warband keeps 323 in both 1.143 and 1.134, so this position does not
                    ' move between the two Native versions, unlike the tannery, oil press and
                    ' ironworks positions further down. The value is read from frmMain.modType on
                    ' every access and nothing is cached, so a change of mod shows on the next
                    ' read.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 323
                    Case "WARBAND:  Native 1.134"
                        Return 323
                    ' 1257 AD matches Native 1.134 in every property of this file, including this
                    ' tournament position and all six cost positions.
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 323
                    ' All three Brytenwalda versions share 324 here, even though their cost
                    ' positions differ between 1.332 and 1.335. The tournament position and the
                    ' cost positions therefore cannot be assumed to move together.
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 324
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 324
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 324
                    ' Custom Commander, Diplomacy and both Floris versions return Native's 323
                    ' here. They also match Native 1.134 in every cost property below.
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 323
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 323
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 323
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 323
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' Prophesy of Pendor is the only mod far from Native's 323. Its 419 is 96
                        ' further on, while Brytenwalda is only 1 further.
                        Return 419
                    ' Every Pendor version shares 419, including 3.41, whose tannery, oil press
                    ' and ironworks positions differ from the earlier Pendor entries.
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 419
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 419
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 419
                    ' Both WF&S entries use Native Warband's 323. Their prefix differs from the
                    ' WARBAND entries, so a string with the wrong prefix does not match even when
                    ' the rest is identical.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 323
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 323
                    ' Here the original game gets a real value, while the cost properties in
                    ' _EnterpriseDetails give it -1. A check for -1 therefore says nothing about
                    ' this property.
                    Case "M&B:  Native 1.011  (default)"
                        ' The original game sits earlier than every Warband entry: 291 against
                        ' Native Warband's 323.
                        Return 291
                End Select
            End Get
        End Property

    End Structure

    Partial Public Structure _EnterpriseDetails
        '-- INITIAL COSTS:
        Public BakeryInitialCost As String
        ''' <summary>
        ''' Nothing in this structure converts or checks these strings, so an empty or non-numeric
        ''' entry is stored exactly as given. _EnterpriseDetails is a Structure, so assigning it to
        ''' another variable copies every field, and a change made through that copy does not reach
        ''' the original.
        ''' </summary>
        Public BreweryInitialCost As String
        Public TanneryInitialCost As String
        Public WinePressInitialCost As String
        Public OilPressInitialCost As String
        Public IronworksInitialCost As String
        ''' <summary>
        ''' The three weavery fields have no matching position property in this structure. Only the
        ''' bakery, brewery, tannery, wine press, oil press and ironworks have one.
        ''' </summary>
        Public WeaveryVelvetInitialCost As String
        Public WeaveryWoolInitialCost As String
        Public WeaveryLinenInitialCost As String
        ''' <summary>
        ''' These properties give, per mod, where each business's starting cost sits. The values the
        ''' user enters are kept separately in the String fields above.
        ''' </summary>
        Public ReadOnly Property BakeryInitialCostField() As Integer
            Get
                ' Across the bakery, brewery and wine press properties, each mod keeps a fixed
                ' offset from Native: Brytenwalda 1.332 is 55 further on, 1.335 and 1.36 are 80
                ' further on, and Pendor is 5 further on. For the bakery that gives 176 + 55 =
                ' 231, 176 + 80 = 256 and 176 + 5 = 181.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 176
                    Case "WARBAND:  Native 1.134"
                        Return 176
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 176
                    ' Brytenwalda 1.332 and 1.335 differ here (231 against 256), while 1.335 and
                    ' 1.36 agree in every property of this file.
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 231
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 256
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 256
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 176
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 176
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 176
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 176
                    ' All four Pendor versions share 181 for the bakery. Pendor 3.41 breaks from
                    ' the others only in the tannery, oil press and ironworks properties.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 181
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 181
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 181
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 181
                    Case "WF&S:  Native 1.143  (default)"
                        Return 176
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 176
                    Case "M&B:  Native 1.011  (default)"
                        ' The original game returns -1 here and in each cost property below,
                        ' rather than a position. This keeps it apart from the 0 an unlisted mod
                        ' gets.
                        Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The brewery follows the bakery's offsets: 236 for Native, 236 + 55 = 291 for Brytenwalda
        ''' 1.332, 236 + 80 = 316 for 1.335 and 1.36, and 236 + 5 = 241 for every Pendor version.
        ''' </summary>
        Public ReadOnly Property BreweryInitialCostField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 236
                    Case "WARBAND:  Native 1.134"
                        Return 236
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 236
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 291
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 316
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 316
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 236
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 236
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 236
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 236
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 241
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 241
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 241
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 241
                    Case "WF&S:  Native 1.143  (default)"
                        Return 236
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 236
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Measured from Native 1.134's 536, Brytenwalda 1.332 is still 55 on (591) and Pendor
        ''' 3.204 to 3.3 is still 5 on (541), the same offsets the bakery uses. Only Brytenwalda
        ''' 1.335 and 1.36 take a larger step here.
        ''' </summary>
        Public ReadOnly Property TanneryInitialCostField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Native 1.143 places the tannery, oil press and ironworks 25 later than
                        ' 1.134 (561 against 536, 971 against 946, 891 against 866). Bakery,
                        ' brewery and wine press keep the same positions in both.
                        Return 561
                    Case "WARBAND:  Native 1.134"
                        Return 536
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 536
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 591
                    Case "WARBAND:  Brytenwalda 1.335"
                        ' Brytenwalda 1.335 moves every business on from 1.332, but not evenly.
                        ' Bakery, brewery and wine press move 25, the tannery 110, and the oil
                        ' press and ironworks 160. One version's numbers cannot be derived from
                        ' another's by a single offset.
                        Return 701
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 701
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 536
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 536
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 536
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 536
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 541
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 541
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 541
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        ' Pendor 3.41 moves the tannery, oil press and ironworks 25 later than 3.3
                        ' - 3.301 (566 against 541), the same step Native 1.143 takes over 1.134.
                        ' Its bakery, brewery and wine press keep the 3.3 positions.
                        Return 566
                    ' WF&S Native 1.143 takes 1.134's 536, not the 561 that Warband Native 1.143
                    ' uses. The two Native 1.143 default entries therefore give different results
                    ' despite the shared version number.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 536
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 536
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The wine press keeps the bakery pattern: 291 for Native, 346 and 371 for Brytenwalda (55
        ''' and 80 on), and 296 for every Pendor version. Both Native versions and Pendor 3.41 share
        ''' their value here.
        ''' </summary>
        Public ReadOnly Property WinePressInitialCostField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 291
                    Case "WARBAND:  Native 1.134"
                        Return 291
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 291
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 346
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 371
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 371
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 291
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 291
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 291
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 291
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 296
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 296
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 296
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 296
                    Case "WF&S:  Native 1.143  (default)"
                        Return 291
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 291
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' The oil press and ironworks move by the same amount in every mod. Measured from Native
        ''' 1.134, Native 1.143 and Pendor 3.41 are 25 on from their bases, Brytenwalda 1.332 is 55
        ''' on and 1.335 is 215 on. For the oil press that gives 946 + 215 = 1161.
        ''' </summary>
        Public ReadOnly Property OilPressInitialCostField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 971
                    Case "WARBAND:  Native 1.134"
                        Return 946
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 946
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 1001
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 1161
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 1161
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 946
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 946
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 946
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 946
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 951
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 951
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 951
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 976
                    ' Both WF&S entries use 1.134's 946 again, as they do for the tannery and
                    ' ironworks.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 946
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 946
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' In every WARBAND and WF&amp;S entry the ironworks sits 80 before the oil press: 971 - 80
        ''' = 891 for Native 1.143, 946 - 80 = 866 for 1.134, 1161 - 80 = 1081 for Brytenwalda 1.335
        ''' and 976 - 80 = 896 for Pendor 3.41.
        ''' </summary>
        Public ReadOnly Property IronworksInitialCostField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 891
                    Case "WARBAND:  Native 1.134"
                        Return 866
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 866
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 921
                    Case "WARBAND:  Brytenwalda 1.335"
                        Return 1081
                    Case "WARBAND:  Brytenwalda 1.36"
                        Return 1081
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 866
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 866
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 866
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 866
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 871
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 871
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 871
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        Return 896
                    ' WF&S 1.143 uses 1.134's 866 here, as it does in the tannery and oil press
                    ' properties.
                    Case "WF&S:  Native 1.143  (default)"
                        Return 866
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 866
                    ' The original game returns -1 here, as in every cost property, while
                    ' ThresholdForAddingTournamentField gives it 291. Code that tests for -1
                    ' should only do so on the cost positions.
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Overhead, input and output values are held per business as text, like the initial costs,
        ''' and cover all nine businesses including the three weaveries.
        ''' </summary>
        Public BakeryOverhead As String
        ''' <summary>
        ''' String fields in a new structure start as Nothing until something assigns them. None of
        ''' the overhead strings has a per-mod position property here, unlike six of the initial
        ''' costs.
        ''' </summary>
        Public BreweryOverhead As String
        Public TanneryOverhead As String
        Public WinePressOverhead As String
        Public OilPressOverhead As String
        Public IronworksOverhead As String
        Public WeaveryVelvetOverhead As String
        Public WeaveryWoolOverhead As String
        Public WeaveryLinenOverhead As String


        ''' <summary>
        ''' The input fields keep the business order used by the overheads and initial costs:
        ''' bakery, brewery, tannery, wine press, oil press, ironworks, then the three weaveries.
        ''' </summary>
        Public BakeryInput As String
        Public BreweryInput As String
        Public TanneryInput As String
        Public WinePressInput As String
        Public OilPressInput As String
        Public IronworksInput As String
        Public WeaveryVelvetInput As String
        Public WeaveryWoolInput As String
        Public WeaveryLinenInput As String


        ''' <summary>
        ''' The output fields keep that same order, so a business's initial cost, overhead, input
        ''' and output fields share one name prefix.
        ''' </summary>
        Public BakeryOutput As String
        Public BreweryOutput As String
        Public TanneryOutput As String
        Public WinePressOutput As String
        Public OilPressOutput As String
        Public IronworksOutput As String
        Public WeaveryVelvetOutput As String
        Public WeaveryWoolOutput As String
        Public WeaveryLinenOutput As String


        ''' <summary>
        ''' In a new structure SaveCompatAdded starts as False and SaveCompatFieldModifier as 0.
        ''' SaveCompatStatementCount is held as a String beside the Integer modifier, so it must be
        ''' converted before any arithmetic.
        ''' </summary>
        Public SaveCompatAdded As Boolean
        Public SaveCompatStatementCount As String
        Public SaveCompatFieldModifier As Integer
    End Structure

End Class
End Namespace

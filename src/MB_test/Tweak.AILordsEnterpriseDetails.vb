Namespace MB_test
Partial Public Class Tweak

#Region "FIELDS, STRUCTURES & ENUMERATIONS"
    Partial Structure _AILords
        ''' <summary>
        ''' The position is looked up from the current mod type on every read, so switching the
        ''' selected mod changes the result without resetting the structure.
        ''' </summary>
        Public ReadOnly Property LevelModifierField() As Integer
            Get
                ' Each case must match the mod type text exactly, including the double space after
                ' the colon and before "(default)". A type with no matching case falls out of the
                ' Select, and since there is no Case Else the property returns 0.
                Select Case frmMain.modType
                    ' Native 1.143, Native 1.134 and 1257 AD all give 116 here. Each still needs
                    ' its own case, because matching is on the full mod type text, so a new
                    ' version string gets 0 until a case is added for it.
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 116
                    Case "WARBAND:  Native 1.134"
                        Return 116
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 116
                    ' Brytenwalda and Diplomacy both give 235 here. That does not carry over to
                    ' the enterprise properties below, where Diplomacy uses the shared 1.134
                    ' values and Brytenwalda sits 55 further on. Equal results in one property say
                    ' nothing about the others.
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 235
                    ' Custom Commander's 132 is 16 past Native's 116. The Floris versions move
                    ' further on and apart from each other: 251 for 2.30 and 286 for 2.40, which
                    ' are 35 apart.
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 132
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 235
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 251
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 286
                    ' The three Pendor versions share 120, which is 4 past Native's 116. Their
                    ' offset from Native here is not the 5 that Pendor has in the enterprise
                    ' properties.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 120
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 120
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 120
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        ' This type gets -1 rather than a position. Callers have to tell -1 apart
                        ' from a real position and from the 0 that an unlisted type yields.
                        Return -1
                    ' M&B gets a real position, 87, here. In the enterprise properties below it is
                    ' M&B that gets -1, while WF&S gets real positions there. So a check for -1
                    ' has to be made for each property and not once for each mod type.
                    Case "M&B:  Native 1.011  (default)"
                        Return 87
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Like LevelModifierField, this reads frmMain.modType on each access. None of its listed
        ''' cases returns 0 or -1, so a 0 from it can only mean the current mod type matched no
        ''' case.
        ''' </summary>
        Public ReadOnly Property RenownPerTroopField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 60
                    Case "WARBAND:  Native 1.134"
                        Return 60
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 60
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 60
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 60
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 60
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 60
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 60
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' The Pendor versions are the only types with a different value here, 64
                        ' against 60 for every other listed type.
                        Return 64
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 64
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 64
                    ' WF&S gets the usual 60 here even though LevelModifierField gives it -1. A -1
                    ' from one property for a type does not mean the type's other properties are
                    ' also -1.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 60
                    Case "M&B:  Native 1.011  (default)"
                        Return 60
                End Select
            End Get
        End Property

        Public ReadOnly Property SizePerLeadershipField() As Integer
            Get
                ' Every listed type returns 42, but an unlisted type still gets 0, so a new mod
                ' type needs its own case here too.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 42
                    Case "WARBAND:  Native 1.134"
                        Return 42
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 42
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 42
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 42
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 42
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 42
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 42
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 42
                    Case "M&B:  Native 1.011  (default)"
                        Return 42
                End Select
            End Get
        End Property
    End Structure

    Partial Structure _EnterpriseDetails
        ''' <summary>
        ''' As a Structure, this is copied on assignment, so changing a copy's fields leaves the
        ''' original unchanged. The costs, overheads, inputs and outputs are held as text, unlike
        ''' the Integer field positions, so any arithmetic on them needs a conversion first.
        ''' </summary>
        Public BakeryInitialCost, BreweryInitialCost, TanneryInitialCost, WinePressInitialCost, OilPressInitialCost, IronworksInitialCost As String
        ''' <summary>
        ''' The cost, overhead, input and output groups each name the same nine enterprises in the
        ''' same order: six single enterprises, then the velvet, wool and linen weaveries. A new
        ''' enterprise would need one field in each of the four groups.
        ''' </summary>
        Public WeaveryVelvetInitialCost, WeaveryWoolInitialCost, WeaveryLinenInitialCost As String
        Public BakeryOverhead, BreweryOverhead, TanneryOverhead, WinePressOverhead, OilPressOverhead, IronworksOverhead As String
        Public WeaveryVelvetOverhead, WeaveryWoolOverhead, WeaveryLinenOverhead As String
        Public BakeryInput, BreweryInput, TanneryInput, WinePressInput, OilPressInput, IronworksInput As String
        Public WeaveryVelvetInput, WeaveryWoolInput, WeaveryLinenInput As String
        Public BakeryOutput, BreweryOutput, TanneryOutput, WinePressOutput, OilPressOutput, IronworksOutput As String
        Public WeaveryVelvetOutput, WeaveryWoolOutput, WeaveryLinenOutput As String
        ''' <summary>
        ''' Until set, these fields hold their defaults: False, Nothing and 0.
        ''' </summary>
        Public SaveCompatAdded As Boolean
        ''' <summary>
        ''' This count is held as text, while the field modifier declared next to it is an Integer.
        ''' Any comparison or arithmetic that mixes the two needs a conversion first.
        ''' </summary>
        Public SaveCompatStatementCount As String
        Public SaveCompatFieldModifier As Integer

        ''' <summary>
        ''' Within each type the bakery and brewery positions are 60 apart, as in 176 and 236 for
        ''' Native, 231 and 291 for Brytenwalda, and 181 and 241 for Pendor.
        ''' </summary>
        Public ReadOnly Property BakeryInitialCostField() As Integer
            Get
                ' The current mod type is read on every call, as in the AI lord properties. The
                ' results fall into three kinds: a positive position, M&B's -1, or 0 for a type
                ' with no case. Callers that test only for a value greater than 0 treat the last
                ' two alike.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        Return 176
                    Case "WARBAND:  Native 1.134"
                        Return 176
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 176
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Brytenwalda sits 55 past the shared Native value in every enterprise
                        ' field. For example, 176 + 55 = 231 here and 536 + 55 = 591 for the
                        ' tannery.
                        Return 231
                    ' Custom Commander, Diplomacy and both Floris versions return the shared
                    ' Native 1.134 value in all six enterprise properties, even though their
                    ' LevelModifierField results differ from Native's.
                    Case "WARBAND:  Custom Commander 1.326"
                        Return 176
                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 176
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 176
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 176
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' Pendor sits 5 past the shared value in every enterprise field. For
                        ' example, 176 + 5 = 181 here and 866 + 5 = 871 for the ironworks.
                        Return 181
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 181
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 181
                    ' WF&S also returns the shared 1.134 value in every enterprise property. That
                    ' is why -1 for this type appears only in LevelModifierField.
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 176
                    Case "M&B:  Native 1.011  (default)"
                        ' This is the only type that returns -1, and it does so in every
                        ' enterprise field property, this one and the five below.
                        Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The brewery keeps the bakery's per-type offsets. The shared value is 236, Brytenwalda is
        ''' 55 further on at 291 and Pendor is 5 further on at 241. Native 1.143 uses the shared
        ''' value, because it moves only for the tannery, oil press and ironworks.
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 236
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This is one of the three properties where the two Native versions return different
        ''' values. Copying Native 1.134's value for 1.143 here would give a position 25 short of
        ''' 1.143's 561.
        ''' </summary>
        Public ReadOnly Property TanneryInitialCostField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Native 1.143 differs from 1.134 only for the tannery, oil press and
                        ' ironworks, each 25 further on: 536 + 25 = 561, 946 + 25 = 971 and 866 +
                        ' 25 = 891.
                        Return 561
                    Case "WARBAND:  Native 1.134"
                        Return 536
                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 536
                    ' Brytenwalda's 591 is 55 past Native 1.134's 536, not past 1.143's 561. Where
                    ' the two Native versions differ, the Brytenwalda and Pendor offsets are
                    ' counted from the 1.134 value, as 536 + 5 = 541 shows for Pendor.
                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 591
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 536
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The wine press position lies between the brewery's and the tannery's. The shared 291 is
        ''' 55 past the brewery's 236 and 245 before the tannery's 536, so the positions do not
        ''' follow the order in which the fields are declared.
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 291
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The oil press has the largest position in each type's set of six: 946 shared, 1001 for
        ''' Brytenwalda, 951 for Pendor and 971 for Native 1.143. It comes after the ironworks even
        ''' though it is declared before it.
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 946
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The ironworks position is 80 before the oil press in every type that has positions. For
        ''' example, 946 - 866 = 80 shared, 1001 - 921 = 80 for Brytenwalda and 971 - 891 = 80 for
        ''' Native 1.143. Because Native 1.143 moves both by 25, the gap between them stays the
        ''' same.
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
                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 866
                    ' M&B returns -1 in all six enterprise properties. Code that uses these
                    ' positions for M&B has to test each result before indexing with it, since a
                    ' negative index or position is not a valid place in a sequence.
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                End Select
            End Get
        End Property
    End Structure
#End Region

End Class
End Namespace

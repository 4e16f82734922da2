' Seven read-only Integer properties map the mod type string currently held in frmMain.modType to
' a fixed number for one enterprise kind each. Every getter works the same way: it starts at the
' Integer default of 0 and looks up the selected mod type in an exact-match Select Case. It
' returns the listed number, or -1 for the M&B Native 1.011 entry. The structure holds no state of
' its own, so any instance gives the same result for the same selection, and each read sees the
' selection as it is at that moment.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _EnterpriseDetails

#Region "Linq Strings"

        'BAKERY
        Public ReadOnly Property BakeryOutputField() As Integer
            Get
                ' In Visual Basic, assigning to the property's own name inside Get sets the value
                ' that the getter returns. Nothing converts to 0 for an Integer, so a mod type
                ' string that matches no Case below makes this property return 0, not -1. A new
                ' mod type therefore needs a Case in all seven properties, or the ones without it
                ' will silently yield 0.
                BakeryOutputField = Nothing
                ' The value is read from frmMain.modType on every call and is not cached. The case
                ' labels must match it character for character, including the double spaces after
                ' the colon and before "(default)".
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Several mod types share one number here. Warband Native 1.143, Native
                        ' 1.134, 1257 AD, Custom Commander, Diplomacy, both Floris entries and
                        ' both WF&S entries all give 161.
                        BakeryOutputField = 161 '0xA1
                    Case "WARBAND:  Native 1.134"
                        BakeryOutputField = 161 '0xA1
                    Case "WARBAND:  1257 AD 0.95pre10"
                        BakeryOutputField = 161 '0xA1
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' The Brytenwalda entries are offset from the Native value of 161. Version
                        ' 1.332 is 55 higher at 216, and 1.335 and 1.36 are a further 25 higher at
                        ' 241.
                        BakeryOutputField = 216 '0xD8
                    Case "WARBAND:  Brytenwalda 1.335"
                        BakeryOutputField = 241 '0xF1
                    Case "WARBAND:  Brytenwalda 1.36"
                        BakeryOutputField = 241 '0xF1
                    Case "WARBAND:  Custom Commander 1.326"
                        BakeryOutputField = 161 '0xA1
                    Case "WARBAND:  Diplomacy 3.3.2"
                        BakeryOutputField = 161 '0xA1
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        BakeryOutputField = 161 '0xA1
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        BakeryOutputField = 161 '0xA1
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' All four Prophesy of Pendor entries are 5 above the Native value here,
                        ' 166 against 161.
                        BakeryOutputField = 166 '0xA6
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        BakeryOutputField = 166 '0xA6
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        BakeryOutputField = 166 '0xA6
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        BakeryOutputField = 166 '0xA6
                    Case "WF&S:  Native 1.143  (default)"
                        BakeryOutputField = 161 '0xA1
                    Case "WF&S:  Native 1.138 - 1.139"
                        BakeryOutputField = 161 '0xA1
                    Case "M&B:  Native 1.011  (default)"
                        ' Only this entry returns -1. Callers that test for -1 will not catch an
                        ' unrecognised mod type, which gets 0 instead.
                        BakeryOutputField = -1
                End Select
            End Get
        End Property
        'BREWERY
        Public ReadOnly Property BreweryOutputField() As Integer
            Get
                ' Every value in this property is exactly 60 above the Bakery value for the same
                ' mod type. For example, Native gives 161 + 60 = 221, Brytenwalda 1.332 gives 216
                ' + 60 = 276, Brytenwalda 1.335 and 1.36 give 241 + 60 = 301, and Prophesy of
                ' Pendor gives 166 + 60 = 226.
                BreweryOutputField = Nothing
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        BreweryOutputField = 221 '0xDD
                    Case "WARBAND:  Native 1.134"
                        BreweryOutputField = 221 '0xDD
                    Case "WARBAND:  1257 AD 0.95pre10"
                        BreweryOutputField = 221 '0xDD
                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Brytenwalda 1.332 is 55 above the Native value here (276 against 221),
                        ' the same gap as in the Bakery property.
                        BreweryOutputField = 276 '0x114
                    Case "WARBAND:  Brytenwalda 1.335"
                        BreweryOutputField = 301 '0x12D
                    Case "WARBAND:  Brytenwalda 1.36"
                        BreweryOutputField = 301 '0x12D
                    Case "WARBAND:  Custom Commander 1.326"
                        BreweryOutputField = 221 '0xDD
                    Case "WARBAND:  Diplomacy 3.3.2"
                        BreweryOutputField = 221 '0xDD
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        BreweryOutputField = 221 '0xDD
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        BreweryOutputField = 221 '0xDD
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        BreweryOutputField = 226 '0xE2
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        BreweryOutputField = 226 '0xE2
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        BreweryOutputField = 226 '0xE2
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        BreweryOutputField = 226 '0xE2
                    Case "WF&S:  Native 1.143  (default)"
                        BreweryOutputField = 221 '0xDD
                    Case "WF&S:  Native 1.138 - 1.139"
                        BreweryOutputField = 221 '0xDD
                    Case "M&B:  Native 1.011  (default)"
                        ' As in the Bakery property, -1 is returned only for M&B Native 1.011, and
                        ' any unmatched string falls through to 0.
                        BreweryOutputField = -1
                End Select
            End Get
        End Property
        'TANNER
        Public ReadOnly Property TanneryOutputField() As Integer
            Get
                ' Unlike the first two properties, Warband Native 1.143 and Native 1.134 differ
                ' here. Native 1.143 gives 546, which is 25 more than the 521 of Native 1.134.
                TanneryOutputField = Nothing
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        TanneryOutputField = 546 '0x222
                    Case "WARBAND:  Native 1.134"
                        ' 1257 AD, Custom Commander, Diplomacy, both Floris entries and both WF&S
                        ' entries share this value of 521 with Native 1.134.
                        TanneryOutputField = 521 '0x209
                    Case "WARBAND:  1257 AD 0.95pre10"
                        TanneryOutputField = 521 '0x209
                    Case "WARBAND:  Brytenwalda 1.332"
                        TanneryOutputField = 576 '0x240
                    Case "WARBAND:  Brytenwalda 1.335"
                        ' Brytenwalda 1.335 and 1.36 give 686, which is 110 above the 576 of
                        ' Brytenwalda 1.332. In the Bakery, Brewery and Wine Press properties that
                        ' gap is only 25.
                        TanneryOutputField = 686 '0x2AE
                    Case "WARBAND:  Brytenwalda 1.36"
                        TanneryOutputField = 686 '0x2AE
                    Case "WARBAND:  Custom Commander 1.326"
                        TanneryOutputField = 521 '0x209
                    Case "WARBAND:  Diplomacy 3.3.2"
                        TanneryOutputField = 521 '0x209
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        TanneryOutputField = 521 '0x209
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        TanneryOutputField = 521 '0x209
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        TanneryOutputField = 526 '0x20E
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        TanneryOutputField = 526 '0x20E
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        TanneryOutputField = 526 '0x20E
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        ' Prophesy of Pendor 3.41 splits from the older Pendor entries here. It
                        ' gives 551, which is 25 above the 526 of 3.204 through 3.301.
                        TanneryOutputField = 551 '0x227
                    Case "WF&S:  Native 1.143  (default)"
                        ' WF&S Native 1.143 keeps 521, the Native 1.134 value, and does not take
                        ' the 546 that Warband Native 1.143 gets above.
                        TanneryOutputField = 521 '0x209
                    Case "WF&S:  Native 1.138 - 1.139"
                        TanneryOutputField = 521 '0x209
                    Case "M&B:  Native 1.011  (default)"
                        TanneryOutputField = -1
                End Select
            End Get
        End Property
        'WINE PRESS'------------------------
        Public ReadOnly Property WinePressOutputField() As Integer
            Get
                ' Every value here is 115 above the Bakery value for the same mod type. For
                ' example, 161 + 115 = 276, 216 + 115 = 331, 241 + 115 = 356 and 166 + 115 = 281.
                WinePressOutputField = Nothing
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        WinePressOutputField = 276 '0x114
                    Case "WARBAND:  Native 1.134"
                        WinePressOutputField = 276 '0x114
                    Case "WARBAND:  1257 AD 0.95pre10"
                        WinePressOutputField = 276 '0x114
                    Case "WARBAND:  Brytenwalda 1.332"
                        WinePressOutputField = 331 '0x14B
                    Case "WARBAND:  Brytenwalda 1.335"
                        WinePressOutputField = 356 '0x164
                    Case "WARBAND:  Brytenwalda 1.36"
                        WinePressOutputField = 356 '0x164
                    Case "WARBAND:  Custom Commander 1.326"
                        WinePressOutputField = 276 '0x114
                    Case "WARBAND:  Diplomacy 3.3.2"
                        WinePressOutputField = 276 '0x114
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        WinePressOutputField = 276 '0x114
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        WinePressOutputField = 276 '0x114
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        WinePressOutputField = 281 '0x119
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        WinePressOutputField = 281 '0x119
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        WinePressOutputField = 281 '0x119
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        WinePressOutputField = 281 '0x119
                    Case "WF&S:  Native 1.143  (default)"
                        WinePressOutputField = 276 '0x114
                    Case "WF&S:  Native 1.138 - 1.139"
                        WinePressOutputField = 276 '0x114
                    Case "M&B:  Native 1.011  (default)"
                        ' -1 again marks M&B Native 1.011 alone. Callers comparing against -1 must
                        ' also handle 0 for unknown selections.
                        WinePressOutputField = -1
                End Select
            End Get
        End Property
        'OIL PRESS'------------------------
        Public ReadOnly Property OilPressOutputField() As Integer
            Get
                ' This property follows the Tannery pattern, not the Bakery one. Warband Native
                ' 1.143 (956) and Prophesy of Pendor 3.41 (961) are each 25 above their older
                ' counterparts, 931 and 936.
                OilPressOutputField = Nothing
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        OilPressOutputField = 956 '0x3BC
                    Case "WARBAND:  Native 1.134"
                        OilPressOutputField = 931 '0x3A3
                    Case "WARBAND:  1257 AD 0.95pre10"
                        OilPressOutputField = 931 '0x3A3
                    Case "WARBAND:  Brytenwalda 1.332"
                        OilPressOutputField = 986 '0x3DA
                    Case "WARBAND:  Brytenwalda 1.335"
                        ' Brytenwalda 1.335 and 1.36 give 1146, which is 160 above the 986 of
                        ' Brytenwalda 1.332.
                        OilPressOutputField = 1146 '0x47A
                    Case "WARBAND:  Brytenwalda 1.36"
                        OilPressOutputField = 1146 '0x47A
                    Case "WARBAND:  Custom Commander 1.326"
                        OilPressOutputField = 931 '0x3A3
                    Case "WARBAND:  Diplomacy 3.3.2"
                        OilPressOutputField = 931 '0x3A3
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        OilPressOutputField = 931 '0x3A3
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        OilPressOutputField = 931 '0x3A3
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        OilPressOutputField = 936 '0x3A8
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        OilPressOutputField = 936 '0x3A8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        OilPressOutputField = 936 '0x3A8
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        OilPressOutputField = 961 '0x3C1
                    Case "WF&S:  Native 1.143  (default)"
                        ' Both WF&S entries stay at 931 here, as in the Tannery property, even for
                        ' Native 1.143.
                        OilPressOutputField = 931 '0x3A3
                    Case "WF&S:  Native 1.138 - 1.139"
                        OilPressOutputField = 931 '0x3A3
                    Case "M&B:  Native 1.011  (default)"
                        OilPressOutputField = -1
                End Select
            End Get
        End Property
        'IRONWORKS'------------------------
        Public ReadOnly Property IronworksOutputField() As Integer
            Get
                ' Every value in this property is exactly 80 below the Oil Press value for the
                ' same mod type. For example, 956 - 80 = 876, 931 - 80 = 851, 986 - 80 = 906, 1146
                ' - 80 = 1066, 936 - 80 = 856 and 961 - 80 = 881.
                IronworksOutputField = Nothing
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        IronworksOutputField = 876 '0x36C
                    Case "WARBAND:  Native 1.134"
                        IronworksOutputField = 851 '0x353
                    Case "WARBAND:  1257 AD 0.95pre10"
                        IronworksOutputField = 851 '0x353
                    Case "WARBAND:  Brytenwalda 1.332"
                        IronworksOutputField = 906 '0x38A
                    Case "WARBAND:  Brytenwalda 1.335"
                        ' This property keeps the 160 jump between Brytenwalda 1.332 (906) and
                        ' 1.335 or 1.36 (1066) that the Oil Press property has.
                        IronworksOutputField = 1066 '0x42A
                    Case "WARBAND:  Brytenwalda 1.36"
                        IronworksOutputField = 1066 '0x42A
                    Case "WARBAND:  Custom Commander 1.326"
                        IronworksOutputField = 851 '0x353
                    Case "WARBAND:  Diplomacy 3.3.2"
                        IronworksOutputField = 851 '0x353
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        IronworksOutputField = 851 '0x353
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        IronworksOutputField = 851 '0x353
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        IronworksOutputField = 856 '0x358
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        IronworksOutputField = 856 '0x358
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        IronworksOutputField = 856 '0x358
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        ' Prophesy of Pendor 3.41 is again 25 above the older Pendor entries, 881
                        ' against 856.
                        IronworksOutputField = 881 '0x371
                    Case "WF&S:  Native 1.143  (default)"
                        IronworksOutputField = 851 '0x353
                    Case "WF&S:  Native 1.138 - 1.139"
                        IronworksOutputField = 851 '0x353
                    Case "M&B:  Native 1.011  (default)"
                        ' M&B Native 1.011 returns -1 here as in every other property of this
                        ' structure.
                        IronworksOutputField = -1
                End Select
            End Get
        End Property
        'WEAVERY VELVETS'------------------------
        Public ReadOnly Property WeaveryVelvetOutputField() As Integer
            Get
                ' Every value in this property is exactly 90 above the Oil Press value for the
                ' same mod type. For example, 956 + 90 = 1046, 931 + 90 = 1021, 986 + 90 = 1076,
                ' 1146 + 90 = 1236, 936 + 90 = 1026 and 961 + 90 = 1051.
                WeaveryVelvetOutputField = Nothing
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"
                        ' Warband Native 1.143 is again 25 above Native 1.134, 1046 against 1021,
                        ' following the Tannery, Oil Press and Ironworks properties.
                        WeaveryVelvetOutputField = 1046 '0x416
                    Case "WARBAND:  Native 1.134"
                        WeaveryVelvetOutputField = 1021 '0x3FD
                    Case "WARBAND:  1257 AD 0.95pre10"
                        WeaveryVelvetOutputField = 1021 '0x3FD
                    Case "WARBAND:  Brytenwalda 1.332"
                        WeaveryVelvetOutputField = 1076 '0x434
                    Case "WARBAND:  Brytenwalda 1.335"
                        WeaveryVelvetOutputField = 1236 '0x4D4
                    Case "WARBAND:  Brytenwalda 1.36"
                        WeaveryVelvetOutputField = 1236 '0x4D4
                    Case "WARBAND:  Custom Commander 1.326"
                        WeaveryVelvetOutputField = 1021 '0x3FD
                    Case "WARBAND:  Diplomacy 3.3.2"
                        WeaveryVelvetOutputField = 1021 '0x3FD
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        WeaveryVelvetOutputField = 1021 '0x3FD
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        WeaveryVelvetOutputField = 1021 '0x3FD
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        WeaveryVelvetOutputField = 1026 '0x402
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        WeaveryVelvetOutputField = 1026 '0x402
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        WeaveryVelvetOutputField = 1026 '0x402
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        ' Prophesy of Pendor 3.41 gives 1051, which is 25 above the 1026 shared by
                        ' Pendor 3.204, 3.205 and 3.3 - 3.301.
                        WeaveryVelvetOutputField = 1051 '0x41B
                    Case "WF&S:  Native 1.143  (default)"
                        ' Both WF&S entries use the Native 1.134 value of 1021 rather than the
                        ' Warband Native 1.143 value.
                        WeaveryVelvetOutputField = 1021 '0x3FD
                    Case "WF&S:  Native 1.138 - 1.139"
                        WeaveryVelvetOutputField = 1021 '0x3FD
                    Case "M&B:  Native 1.011  (default)"
                        ' This is the last -1 case. A mod type string missing from this Select
                        ' Case leaves the result at 0.
                        WeaveryVelvetOutputField = -1
                End Select
            End Get
        End Property
#End Region
    End Structure

End Class
End Namespace

' Maps the selected mod, read as a label string from frmMain.modType, to a fixed integer for each
' of seven quest kinds, with one read-only property per quest. The properties keep no state of
' their own and run their Select Case again on every read, so a change to frmMain.modType takes
' effect at once and no call order is needed. Each property lists the same seventeen labels. A
' label that is not listed falls out of the Select Case, and the Get then ends without a Return,
' which in Visual Basic yields the Integer default 0.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _QuestsLord

        ''' <summary>
        ''' Most Warband labels share the Native value. The other labels sit at fixed offsets from
        ''' it: 1257 AD is 43 below (2539 - 43 = 2496), Brytenwalda 1.332 is 50 above (2589), and
        ''' the four Pendor labels are 16 above (2555).
        ''' </summary>
        Public ReadOnly Property BringBackSerfsField() As Integer
            Get
                ' Labels are compared as whole strings, so the doubled spaces after the colon and
                ' before "(default)" are part of each key. Supporting another mod means adding a
                ' matching Case here and in all six sibling properties.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 2539
                    Case "WARBAND:  Native 1.134" : Return 2539
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2496
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2589
                    ' Brytenwalda 1.335 and 1.36 share 2664, which is 125 above Native. The same
                    ' gap holds in three other properties but not in CollectTaxesField (95) or
                    ' DeliverMessageField (83), so offsets cannot be copied between properties
                    ' without checking.
                    Case "WARBAND:  Brytenwalda 1.335" : Return 2664
                    Case "WARBAND:  Brytenwalda 1.36" : Return 2664
                    Case "WARBAND:  Custom Commander 1.326" : Return 2539
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2539
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 2539
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 2539
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2555
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2555
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2555
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 2555
                    ' WF&S 1.143 does not match Warband Native here (2539 - 58 = 2481), while WF&S
                    ' 1.138 - 1.139 does.
                    Case "WF&S:  Native 1.143  (default)" : Return 2481
                    Case "WF&S:  Native 1.138 - 1.139" : Return 2539
                    Case "M&B:  Native 1.011  (default)" : Return 2052
                End Select
            End Get
        End Property

        ''' <summary>
        ''' For every Warband label and for WF&amp;S 1.138 - 1.139, this value is exactly 196 above
        ''' BringBackSerfsField (2539 + 196 = 2735). For WF&amp;S 1.143 and M&amp;B 1.011 the gap is
        ''' 188 (2481 + 188 = 2669, 2052 + 188 = 2240).
        ''' </summary>
        Public ReadOnly Property CaptureEnemyLordField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 2735
                    Case "WARBAND:  Native 1.134" : Return 2735
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2692
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2785
                    Case "WARBAND:  Brytenwalda 1.335" : Return 2860
                    Case "WARBAND:  Brytenwalda 1.36" : Return 2860
                    Case "WARBAND:  Custom Commander 1.326" : Return 2735
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2735
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 2735
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 2735
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2751
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2751
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2751
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 2751
                    Case "WF&S:  Native 1.143  (default)" : Return 2669
                    Case "WF&S:  Native 1.138 - 1.139" : Return 2735
                    Case "M&B:  Native 1.011  (default)" : Return 2240
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This keeps the same per-mod offsets from Native as BringBackSerfsField: 1257 AD is 3406
        ''' - 43 = 3363, Brytenwalda 1.332 is 3406 + 50 = 3456, and Pendor is 3406 + 16 = 3422.
        ''' </summary>
        Public ReadOnly Property CapturePrisonersField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3406
                    Case "WARBAND:  Native 1.134" : Return 3406
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 3363
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3456
                    Case "WARBAND:  Brytenwalda 1.335" : Return 3531
                    Case "WARBAND:  Brytenwalda 1.36" : Return 3531
                    Case "WARBAND:  Custom Commander 1.326" : Return 3406
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3406
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3406
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3406
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3422
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3422
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3422
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3422
                    Case "WF&S:  Native 1.143  (default)" : Return 3351
                    Case "WF&S:  Native 1.138 - 1.139" : Return 3406
                    Case "M&B:  Native 1.011  (default)" : Return 2889
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The offsets from Native match the properties above, for example Brytenwalda 1.335 is
        ''' 3038 + 125 = 3163. The WF&amp;S 1.143 gap is 80 (3038 - 80 = 2958).
        ''' </summary>
        Public ReadOnly Property CollectDebtField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3038
                    Case "WARBAND:  Native 1.134" : Return 3038
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2995
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3088
                    Case "WARBAND:  Brytenwalda 1.335" : Return 3163
                    Case "WARBAND:  Brytenwalda 1.36" : Return 3163
                    Case "WARBAND:  Custom Commander 1.326" : Return 3038
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3038
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3038
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3038
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3054
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3054
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3054
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3054
                    Case "WF&S:  Native 1.143  (default)" : Return 2958
                    Case "WF&S:  Native 1.138 - 1.139" : Return 3038
                    Case "M&B:  Native 1.011  (default)" : Return 2529
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This follows the usual 1257 AD, Brytenwalda 1.332 and Pendor offsets. Brytenwalda 1.335
        ''' and 1.36 break the pattern at 2308 + 95 = 2403 instead of +125.
        ''' </summary>
        Public ReadOnly Property CollectTaxesField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 2308
                    Case "WARBAND:  Native 1.134" : Return 2308
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2265
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2358
                    Case "WARBAND:  Brytenwalda 1.335" : Return 2403
                    Case "WARBAND:  Brytenwalda 1.36" : Return 2403
                    Case "WARBAND:  Custom Commander 1.326" : Return 2308
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2308
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 2308
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 2308
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2324
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2324
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2324
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 2324
                    Case "WF&S:  Native 1.143  (default)" : Return 2254
                    Case "WF&S:  Native 1.138 - 1.139" : Return 2308
                    Case "M&B:  Native 1.011  (default)" : Return 1825
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every listed label returns -1. A caller therefore gets 0 only for an unlisted label, and
        ''' that is the only way the result can differ between mods.
        ''' </summary>
        Public ReadOnly Property DealWithBanditsAtVillageField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return -1
                    Case "WARBAND:  Native 1.134" : Return -1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1
                    Case "WF&S:  Native 1.143  (default)" : Return -1
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The offsets here are smaller than in the other properties. 1257 AD is 1857 - 38 = 1819,
        ''' Pendor is 1857 + 12 = 1869, and Brytenwalda 1.335 is 1857 + 83 = 1940. Brytenwalda 1.332
        ''' keeps +50 (1907).
        ''' </summary>
        Public ReadOnly Property DeliverMessageField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 1857
                    Case "WARBAND:  Native 1.134" : Return 1857
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1819
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1907
                    Case "WARBAND:  Brytenwalda 1.335" : Return 1940
                    Case "WARBAND:  Brytenwalda 1.36" : Return 1940
                    Case "WARBAND:  Custom Commander 1.326" : Return 1857
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1857
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 1857
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 1857
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1869
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1869
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1869
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 1869
                    ' Unlike the other non-constant properties, WF&S 1.143 shares the Warband
                    ' Native value here.
                    Case "WF&S:  Native 1.143  (default)" : Return 1857
                    Case "WF&S:  Native 1.138 - 1.139" : Return 1857
                    ' Nothing converts to 0 for an Integer, which is the same value an unlisted
                    ' label produces, so callers of this property cannot tell M&B 1.011 apart from
                    ' an unknown mod.
                    Case "M&B:  Native 1.011  (default)" : Return Nothing
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace

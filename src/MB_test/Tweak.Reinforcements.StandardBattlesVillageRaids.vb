' Supplies fixed integer settings for reinforcements in standard battles and village raids, chosen
' by the label currently held in frmMain.modType. Each property is an independent read-only lookup
' that reads frmMain.modType on every access and compares it against the same thirteen labels. It
' returns the number paired with the matching label. Nothing is cached and the structure keeps no
' state of its own, so changing modType changes every result at once. A label that matches none of
' the cases leaves the getter without a Return, so Visual Basic yields the Integer default of 0.
Imports System.Drawing.Imaging

Namespace MB_test
Partial Public Class Tweak

    Partial Public Structure _Reinforcements

#Region "--- Standard Battles ---"

        ''' <summary>
        ''' Returns 91 for every WARBAND and WF&amp;S label and 23 only for the M&amp;B Native 1.011
        ''' label. Any other label yields 0.
        ''' </summary>
        Public ReadOnly Property StandardBattleThresholdDefendersField() As Integer
            Get
                ' A label matches only when the whole text is identical, including the two spaces
                ' after the colon and before "(default)". A label with single spacing therefore
                ' falls through every case and gets 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 91
                    Case "WARBAND:  Native 1.134" : Return 91
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 91
                    Case "WARBAND:  Brytenwalda 1.332" : Return 91
                    Case "WARBAND:  Custom Commander 1.326" : Return 91
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 91
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 91
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 91
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 91
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 91
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 91
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 91
                    ' This is the only case in this property that differs from the others. Adding
                    ' a new label means adding a Case line here and in every other property in
                    ' this structure, or that property returns 0 for it.
                    Case "M&B:  Native 1.011  (default)" : Return 23

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 8 for all thirteen labels, so only an unmatched label changes the result,
        ''' dropping it to 0.
        ''' </summary>
        Public ReadOnly Property StandardBattleWavesAttackersField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 8
                    Case "WARBAND:  Native 1.134" : Return 8
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 8
                    Case "WARBAND:  Brytenwalda 1.332" : Return 8
                    Case "WARBAND:  Custom Commander 1.326" : Return 8
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 8
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 8
                    Case "M&B:  Native 1.011  (default)" : Return 8

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 27 for the WARBAND and WF&amp;S labels and 8 for M&amp;B Native 1.011. For that
        ''' label it matches StandardBattleWavesAttackersField, so both sides get 8.
        ''' </summary>
        Public ReadOnly Property StandardBattleWavesDefendersField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 27
                    Case "WARBAND:  Native 1.134" : Return 27
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 27
                    Case "WARBAND:  Brytenwalda 1.332" : Return 27
                    Case "WARBAND:  Custom Commander 1.326" : Return 27
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 27
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 27
                    ' The 8 here is the same value that StandardBattleWavesAttackersField returns
                    ' for this label.
                    Case "M&B:  Native 1.011  (default)" : Return 8

                End Select
            End Get
        End Property

        ''' <summary>
        ''' This is the most varied property in the structure. For example, Native 1.143 gives 13,
        ''' 1257 AD gives 15, Brytenwalda gives 22, all three Prophesy of Pendor labels give 17, and
        ''' M&amp;B Native 1.011 gives 14.
        ''' </summary>
        Public ReadOnly Property StandardBattleSkipCount_1() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 13
                    Case "WARBAND:  Native 1.134" : Return 13
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 15
                    Case "WARBAND:  Brytenwalda 1.332" : Return 22
                    ' Custom Commander and both Floris labels return -1 here and in
                    ' StandardBattleSkipCount_2 and StandardBattleSkipCount_3. They are the only
                    ' labels that are negative in all three skip-count properties.
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 13
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 17
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 13
                    Case "M&B:  Native 1.011  (default)" : Return 14

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 2 for every label except Custom Commander, the two Floris labels and M&amp;B
        ''' Native 1.011, which get -1.
        ''' </summary>
        Public ReadOnly Property StandardBattleSkipCount_2() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 2
                    Case "WARBAND:  Native 1.134" : Return 2
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 2
                    Case "WARBAND:  Brytenwalda 1.332" : Return 2
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 2
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 2
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 2
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 2
                    ' M&B Native 1.011 is negative only in this skip count. It gets 14 from
                    ' StandardBattleSkipCount_1 and 0 from StandardBattleSkipCount_3.
                    Case "M&B:  Native 1.011  (default)" : Return -1

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 0 for ten labels and -1 for Custom Commander and the two Floris labels. Because
        ''' 0 is also the fall-through result, a caller cannot tell a listed label from an unmatched
        ''' one by this value alone.
        ''' </summary>
        Public ReadOnly Property StandardBattleSkipCount_3() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 0
                    Case "WARBAND:  Native 1.134" : Return 0
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 0
                    Case "WARBAND:  Brytenwalda 1.332" : Return 0
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 0
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 0
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 0
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 0
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 0
                    Case "M&B:  Native 1.011  (default)" : Return 0

                End Select
            End Get
        End Property

#End Region

#Region "--- Village Raids ---"

        ''' <summary>
        ''' The village-raid properties do not depend on the label: all thirteen cases return the
        ''' same number within each property. The Select therefore serves mainly to give 0 to labels
        ''' outside the list.
        ''' </summary>
        Public ReadOnly Property VillageRaidThresholdAttackersField() As Integer
            Get
                ' The comparison is the same exact-text match used by the standard-battle
                ' properties, so it also depends on spacing.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 23
                    Case "WARBAND:  Native 1.134" : Return 23
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 23
                    Case "WARBAND:  Brytenwalda 1.332" : Return 23
                    Case "WARBAND:  Custom Commander 1.326" : Return 23
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 23
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 23
                    ' 23 is also the value StandardBattleThresholdDefendersField returns for this
                    ' label, while every other label gets 23 here and 91 there.
                    Case "M&B:  Native 1.011  (default)" : Return 23

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 23 for every listed label, the same as VillageRaidThresholdAttackersField.
        ''' Attackers and defenders get equal thresholds for every label.
        ''' </summary>
        Public ReadOnly Property VillageRaidThresholdDefendersField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 23
                    Case "WARBAND:  Native 1.134" : Return 23
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 23
                    Case "WARBAND:  Brytenwalda 1.332" : Return 23
                    Case "WARBAND:  Custom Commander 1.326" : Return 23
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 23
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 23
                    Case "M&B:  Native 1.011  (default)" : Return 23

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 8 for every listed label. This matches StandardBattleWavesAttackersField label
        ''' by label.
        ''' </summary>
        Public ReadOnly Property VillageRaidWavesAttackersField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 8
                    Case "WARBAND:  Native 1.134" : Return 8
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 8
                    Case "WARBAND:  Brytenwalda 1.332" : Return 8
                    Case "WARBAND:  Custom Commander 1.326" : Return 8
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 8
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 8
                    Case "M&B:  Native 1.011  (default)" : Return 8

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 8 for every listed label, equal to VillageRaidWavesAttackersField. Unlike
        ''' StandardBattleWavesDefendersField, it does not rise to 27 for the WARBAND and WF&amp;S
        ''' labels.
        ''' </summary>
        Public ReadOnly Property VillageRaidWavesDefendersField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 8
                    Case "WARBAND:  Native 1.134" : Return 8
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 8
                    Case "WARBAND:  Brytenwalda 1.332" : Return 8
                    Case "WARBAND:  Custom Commander 1.326" : Return 8
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 8
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 8
                    ' As in every property here, a label outside these thirteen passes through End
                    ' Select with no Return and comes back as 0.
                    Case "M&B:  Native 1.011  (default)" : Return 8

                End Select
            End Get
        End Property

#End Region

    End Structure


End Class
End Namespace

Namespace TweakMB
Partial Public Class EFC

#Region "_Scripts"

    Partial Public Structure _Scripts

        ''' <summary>
        ''' Only the two WF&amp;S labels give a positive value, 144 for Native 1.143 and 137 for
        ''' Native 1.138 - 1.139; every other listed label, M&amp;B Native included, gives -1, and
        ''' an unlisted label gives 0.
        ''' </summary>
        Public ReadOnly Property cf_food_consumption() As Integer
            Get
                ' The label has to equal one of these case strings, spacing included, since each
                ' has two spaces after the colon and the default entries have two spaces before
                ' "(default)"; a label that differs only in spacing lands in Case Else.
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
                    Case "WF&S:  Native 1.143  (default)" : Return 144
                    Case "WF&S:  Native 1.138 - 1.139" : Return 137
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    ' A Nothing label compares equal to an empty string in Visual Basic string
                    ' comparison, so both Nothing and "" end up here and return 0 rather than
                    ' throwing.
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Unlike cf_food_consumption, only WF&amp;S Native 1.143 gets a value here, 5348; WF&amp;S
        ''' Native 1.138 - 1.139 returns -1 like the Warband and M&amp;B labels, so the two WF&amp;S
        ''' versions cannot be treated alike for this property.
        ''' </summary>
        Public ReadOnly Property ms_init() As Integer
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
                    Case "WF&S:  Native 1.143  (default)" : Return 5348
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else : Return 0
                End Select
            End Get
        End Property

    End Structure

#End Region

#Region "_SimpleTriggers"

    Partial Public Structure _SimpleTriggers
        ''' <summary>
        ''' A Visual Basic structure must declare at least one instance field or non-shared event,
        ''' and every other member of _SimpleTriggers here is a read-only property, so this field is
        ''' what lets the structure compile.
        ''' </summary>
        Private filler As Boolean

#Region "Simple Triggers - Changed"

        ''' <summary>
        ''' Values group by mod family: 173 for most Warband labels, 202 for Brytenwalda 1.335 and
        ''' 1.36 but 173 for Brytenwalda 1.332, 282 for Custom Commander, 311 for both Floris
        ''' versions, 5 for both WF&amp;S labels and 138 for M&amp;B Native. For example, with
        ''' modType set to "WARBAND:  Brytenwalda 1.36" the read returns 202.
        ''' </summary>
        Public ReadOnly Property Eating() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 173
                    Case "WARBAND:  Native 1.134" : Return 173
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 173
                    Case "WARBAND:  Brytenwalda 1.332" : Return 173
                    Case "WARBAND:  Brytenwalda 1.335" : Return 202
                    Case "WARBAND:  Brytenwalda 1.36" : Return 202
                    Case "WARBAND:  Custom Commander 1.326" : Return 282
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 173
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 311
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 311
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 173
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 173
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 173
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 173
                    Case "WF&S:  Native 1.143  (default)" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139" : Return 5
                    Case "M&B:  Native 1.011  (default)" : Return 138
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every listed label returns 36 except the three Brytenwalda versions, which return 66, so
        ''' switching between Brytenwalda and any other listed mod is the only change of listed
        ''' label that changes this result.
        ''' </summary>
        Public ReadOnly Property LordEscapeRates() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 36
                    Case "WARBAND:  Native 1.134" : Return 36
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 36
                    Case "WARBAND:  Brytenwalda 1.332" : Return 66
                    Case "WARBAND:  Brytenwalda 1.335" : Return 66
                    Case "WARBAND:  Brytenwalda 1.36" : Return 66
                    Case "WARBAND:  Custom Commander 1.326" : Return 36
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 36
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 36
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 36
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 36
                    Case "WF&S:  Native 1.143  (default)" : Return 36
                    Case "WF&S:  Native 1.138 - 1.139" : Return 36
                    Case "M&B:  Native 1.011  (default)" : Return 36
                    Case Else : Return 0
                End Select
            End Get
        End Property

#End Region

#Region "Simple Triggers - Unchanged"

#Region "Bandits"

        ''' <summary>
        ''' Returns 5 for most listed labels, 11 for 1257 AD 0.95pre10 and -1 for all four Prophesy
        ''' of Pendor versions; an unlisted label still returns 0, not -1.
        ''' </summary>
        Public ReadOnly Property BanditSpawnTime() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 11
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Brytenwalda 1.335" : Return 5
                    Case "WARBAND:  Brytenwalda 1.36" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1
                    Case "WF&S:  Native 1.143  (default)" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139" : Return 5
                    Case "M&B:  Native 1.011  (default)" : Return 5
                    Case Else : Return 0
                End Select

            End Get
        End Property

#End Region

#Region "Lords"

        ''' <summary>
        ''' Values vary most here: 25 for Warband Native 1.143 and 1.134 and WF&amp;S 1.138 - 1.139,
        ''' 29 for WF&amp;S 1.143 and M&amp;B Native, 42 for 1257 AD, 36 for each Brytenwalda, 32
        ''' for Custom Commander, 46 for Diplomacy and both Floris versions, and 232 for every
        ''' Prophesy of Pendor version.
        ''' </summary>
        Public ReadOnly Property PayTroops() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 25
                    Case "WARBAND:  Native 1.134" : Return 25
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 42
                    Case "WARBAND:  Brytenwalda 1.332" : Return 36
                    Case "WARBAND:  Brytenwalda 1.335" : Return 36
                    Case "WARBAND:  Brytenwalda 1.36" : Return 36
                    Case "WARBAND:  Custom Commander 1.326" : Return 32
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 46
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 46
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 46
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 232
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 232
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 232
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 232
                    Case "WF&S:  Native 1.143  (default)" : Return 29
                    Case "WF&S:  Native 1.138 - 1.139" : Return 25
                    Case "M&B:  Native 1.011  (default)" : Return 29
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' All seventeen listed labels return 42, so in practice the Select only separates a
        ''' recognised label (42) from an unrecognised or empty one (0); a new label added to the
        ''' other properties also needs a case here, or it will read 0.
        ''' </summary>
        Public ReadOnly Property LordRansomTimer() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 42
                    Case "WARBAND:  Native 1.134" : Return 42
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 42
                    Case "WARBAND:  Brytenwalda 1.332" : Return 42
                    Case "WARBAND:  Brytenwalda 1.335" : Return 42
                    Case "WARBAND:  Brytenwalda 1.36" : Return 42
                    Case "WARBAND:  Custom Commander 1.326" : Return 42
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 42
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 42
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 42
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 42
                    Case "WF&S:  Native 1.143  (default)" : Return 42
                    Case "WF&S:  Native 1.138 - 1.139" : Return 42
                    Case "M&B:  Native 1.011  (default)" : Return 42
                    Case Else : Return 0
                End Select
            End Get
        End Property

#End Region

#End Region

    End Structure

#End Region

End Class
End Namespace

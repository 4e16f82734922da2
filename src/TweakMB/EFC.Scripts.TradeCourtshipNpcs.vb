' Maps the currently selected mod to an integer for each named entry, so callers get a per-mod
' value without branching themselves. The selected mod is read from the string frmMain.modType on
' every access. Each read-only property runs its own Select Case over the same list of mod labels.
' Most return a fixed number, sometimes -1, while the one default indexed property returns a base
' number plus the caller's offset. Nothing is cached or stored in the structure, so a change to
' frmMain.modType takes effect on the next read, and these members merge with the other partial
' declarations of EFC._Scripts.
Namespace TweakMB
Partial Public Class EFC
    Partial Public Structure _Scripts
        ''' <summary>
        ''' There are three outcomes here. Most Warband labels and WF&amp;S 1.138 - 1.139 give
        ''' &amp;HB7, while Brytenwalda 1.332, Diplomacy and both Floris packs give &amp;HF6.
        ''' Brytenwalda 1.335 and 1.36, WF&amp;S 1.143 and M&amp;B 1.011 give -1, so a caller cannot
        ''' assume a non-negative result.
        ''' </summary>
        Public ReadOnly Property do_merchant_town_trade() As Integer
            Get
                ' Labels are matched as whole strings, so the double space after the colon and the
                ' text in parentheses must match frmMain.modType exactly. A label not listed
                ' reaches Case Else, which has no Return, so the getter yields Integer's default
                ' of 0 rather than -1. This holds for every property below.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return &HB7
                    Case "WARBAND:  Native 1.134" : Return &HB7
                    Case "WARBAND:  1257 AD 0.95pre10" : Return &HB7
                    Case "WARBAND:  Brytenwalda 1.332" : Return &HF6
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return &HB7
                    Case "WARBAND:  Diplomacy 3.3.2" : Return &HF6
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return &HF6
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return &HF6
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return &HB7
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return &HB7
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return &HB7
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return &HB7
                    Case "WF&S:  Native 1.143  (default)" : Return -1
                    Case "WF&S:  Native 1.138 - 1.139" : Return &HB7
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every Warband and WF&amp;S label gives the same value, &amp;H466. Only M&amp;B 1.011
        ''' differs, returning -1, so only that choice changes the result.
        ''' </summary>
        Public ReadOnly Property npc_decision_checklist_take_stand_on_issue() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return &H466
                    Case "WARBAND:  Native 1.134" : Return &H466
                    Case "WARBAND:  1257 AD 0.95pre10" : Return &H466
                    Case "WARBAND:  Brytenwalda 1.332" : Return &H466
                    Case "WARBAND:  Brytenwalda 1.335" : Return &H466
                    Case "WARBAND:  Brytenwalda 1.36" : Return &H466
                    Case "WARBAND:  Custom Commander 1.326" : Return &H466
                    Case "WARBAND:  Diplomacy 3.3.2" : Return &H466
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return &H466
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return &H466
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return &H466
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return &H466
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return &H466
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return &H466
                    Case "WF&S:  Native 1.143  (default)" : Return &H466
                    Case "WF&S:  Native 1.138 - 1.139" : Return &H466
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Most labels give &amp;H176. The exceptions are 1257 AD, which gives &amp;H158, and
        ''' Floris 2.40, which gives &amp;H185. The two Floris releases therefore differ here, even
        ''' though they agree in do_merchant_town_trade.
        ''' </summary>
        Public ReadOnly Property courtship_event_bride_marry_groom() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return &H176
                    Case "WARBAND:  Native 1.134" : Return &H176
                    Case "WARBAND:  1257 AD 0.95pre10" : Return &H158
                    Case "WARBAND:  Brytenwalda 1.332" : Return &H176
                    Case "WARBAND:  Brytenwalda 1.335" : Return &H176
                    Case "WARBAND:  Brytenwalda 1.36" : Return &H176
                    Case "WARBAND:  Custom Commander 1.326" : Return &H176
                    Case "WARBAND:  Diplomacy 3.3.2" : Return &H176
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return &H176
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return &H185
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return &H176
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return &H176
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return &H176
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return &H176
                    Case "WF&S:  Native 1.143  (default)" : Return &H176
                    Case "WF&S:  Native 1.138 - 1.139" : Return &H176
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This value varies most across mods in the file. Native 1.143 and Brytenwalda 1.332 share
        ''' &amp;H529, and Native 1.134 shares &amp;H4F2 with 1257 AD, Diplomacy and both WF&amp;S
        ''' entries. Brytenwalda 1.335 and 1.36 share &amp;H5C4. Pendor 3.41 gives &amp;H52E instead
        ''' of the &amp;H4F7 of the earlier Pendor releases.
        ''' </summary>
        Public ReadOnly Property initialize_item_info() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return &H529
                    Case "WARBAND:  Native 1.134" : Return &H4F2
                    Case "WARBAND:  1257 AD 0.95pre10" : Return &H4F2
                    Case "WARBAND:  Brytenwalda 1.332" : Return &H529
                    Case "WARBAND:  Brytenwalda 1.335" : Return &H5C4
                    Case "WARBAND:  Brytenwalda 1.36" : Return &H5C4
                    Case "WARBAND:  Custom Commander 1.326" : Return &H506
                    Case "WARBAND:  Diplomacy 3.3.2" : Return &H4F2
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return &H510
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return &H510
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return &H4F7
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return &H4F7
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return &H4F7
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return &H52E
                    Case "WF&S:  Native 1.143  (default)" : Return &H4F2
                    Case "WF&S:  Native 1.138 - 1.139" : Return &H4F2
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' As the Default property, an instance can be indexed directly, as s(2), without naming
        ''' the property. For every listed label except M&amp;B, modifier is added to the base
        ''' &amp;HDB (219). Modifier 0 gives 219, and modifier 2 gives 221 (&amp;HDD). A modifier of
        ''' -220 gives -1, the same number the M&amp;B label returns regardless of modifier. An
        ''' unlisted label returns 0, not the base.
        ''' </summary>
        Default Public ReadOnly Property process_player_enterprise(modifier As Integer) As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return (&HDB + modifier)
                    Case "WARBAND:  Native 1.134" : Return (&HDB + modifier)
                    Case "WARBAND:  1257 AD 0.95pre10" : Return (&HDB + modifier)
                    Case "WARBAND:  Brytenwalda 1.332" : Return (&HDB + modifier)
                    Case "WARBAND:  Brytenwalda 1.335" : Return (&HDB + modifier)
                    Case "WARBAND:  Brytenwalda 1.36" : Return (&HDB + modifier)
                    Case "WARBAND:  Custom Commander 1.326" : Return (&HDB + modifier)
                    Case "WARBAND:  Diplomacy 3.3.2" : Return (&HDB + modifier)
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return (&HDB + modifier)
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return (&HDB + modifier)
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return (&HDB + modifier)
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return (&HDB + modifier)
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return (&HDB + modifier)
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return (&HDB + modifier)
                    Case "WF&S:  Native 1.143  (default)" : Return (&HDB + modifier)
                    Case "WF&S:  Native 1.138 - 1.139" : Return (&HDB + modifier)
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Only Custom Commander 1.326 and the two Floris packs yield a value, &amp;H5D6. Every
        ''' other listed label returns -1, including the Native entries.
        ''' </summary>
        Public ReadOnly Property start_adventuring_raise_skills() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return -1
                    Case "WARBAND:  Native 1.134" : Return -1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return &H5D6
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return &H5D6
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return &H5D6
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1
                    Case "WF&S:  Native 1.143  (default)" : Return -1
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' There are three groups here. The non-Pendor Warband mods give &amp;H9F, all four Pendor
        ''' releases give &amp;H315, and both WF&amp;S entries and M&amp;B 1.011 give &amp;H6F. This
        ''' is the only property in the file where M&amp;B 1.011 gets a value other than -1.
        ''' </summary>
        Public ReadOnly Property post_battle_personality_clash_check() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return &H9F
                    Case "WARBAND:  Native 1.134" : Return &H9F
                    Case "WARBAND:  1257 AD 0.95pre10" : Return &H9F
                    Case "WARBAND:  Brytenwalda 1.332" : Return &H9F
                    Case "WARBAND:  Brytenwalda 1.335" : Return &H9F
                    Case "WARBAND:  Brytenwalda 1.36" : Return &H9F
                    Case "WARBAND:  Custom Commander 1.326" : Return &H9F
                    Case "WARBAND:  Diplomacy 3.3.2" : Return &H9F
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return &H9F
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return &H9F
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return &H315
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return &H315
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return &H315
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return &H315
                    Case "WF&S:  Native 1.143  (default)" : Return &H6F
                    Case "WF&S:  Native 1.138 - 1.139" : Return &H6F
                    Case "M&B:  Native 1.011  (default)" : Return &H6F
                    Case Else
                End Select
            End Get
        End Property
    End Structure
End Class
End Namespace

' Maps the mod named by frmMain.modType to integer indexes for scripts and for simple-trigger
' global variables. Each read-only property reads frmMain.modType at the moment it is called and
' compares it with a fixed set of labels, returning the number listed for that mod. Some mods get
' -1 instead of an index. Nothing is cached, so every read follows the current modType. A label
' that matches no Case leaves the getter without a Return, so VB gives back the Integer default,
' 0.
Namespace MB_test
Partial Public Class EFC

#Region "_Scripts (struct)"
    ''' <summary>
    ''' Function:  Stores constant index values for global variables referred to in Module Scripts.
    ''' </summary>
    Partial Public Structure _Scripts

        ''' <summary>
        ''' Script index value
        ''' </summary>
        ''' <returns>constant int</returns>
        Public ReadOnly Property npc_decision_checklist_take_stand_on_issue() As Integer
            Get
                ' The label must equal a Case string exactly, including the two spaces after the
                ' colon and the two before the parenthesis; any other text falls through to the 0
                ' default.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        ' Every Warband and WF&S label below returns the same 1126, so the index
                        ' differs only between this group and M&B 1.011.
                        Return 1126

                    Case "WARBAND:  Native 1.134"
                        Return 1126

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 1126

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 1126

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 1126

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 1126

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 1126

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 1126

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 1126

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 1126

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 1126

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 1126

                    Case "M&B:  Native 1.011  (default)"
                        ' M&B 1.011 is the one label here that gets -1 rather than 1126.
                        Return -1

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Script index value
        ''' </summary>
        ''' <returns>constant int</returns>
        Public ReadOnly Property courtship_event_bride_marry_groom() As Integer
            Get
                ' 374 is shared by most mods; only 1257 AD (344), Floris 2.40 (389) and M&B 1.011
                ' (-1) differ.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 374

                    Case "WARBAND:  Native 1.134"
                        Return 374

                    Case "WARBAND:  1257 AD 0.95pre10"
                        ' 1257 AD is 30 below the common 374.
                        Return 344

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 374

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 374

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 374

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 374

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        ' Floris 2.40 returns 389, but Floris 2.30 returns 374, so the two Floris
                        ' labels cannot share one value here.
                        Return 389

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 374

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 374

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 374

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 374

                    Case "M&B:  Native 1.011  (default)"
                        Return -1

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Script index value
        ''' </summary>
        ''' <returns>constant int</returns>
        Public ReadOnly Property initialize_item_info() As Integer
            Get
                ' Values here vary widely: 1321 for Native 1.143 and Brytenwalda, 1266 for Native
                ' 1.134, 1257 AD, Diplomacy and WF&S, 1286 for Custom Commander, 1296 for both
                ' Floris labels, 1271 for the three Pendor labels, and -1 for M&B 1.011.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 1321

                    Case "WARBAND:  Native 1.134"
                        ' Native 1.134 gives 55 less than Native 1.143 (1266 against 1321), so the
                        ' two Native labels must not be swapped.
                        Return 1266

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 1266

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 1321

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 1286

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 1266

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 1296

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 1296

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 1271

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 1271

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 1271

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 1266

                    Case "M&B:  Native 1.011  (default)"
                        Return -1

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Script index value
        ''' </summary>
        ''' <returns>constant int</returns>
        Default Public ReadOnly Property process_player_enterprise(ByVal modifier As Integer) As Integer
            Get
                ' As the Default property, an instance can be indexed directly: for a value x of
                ' this structure, x(3) means x.process_player_enterprise(3). Each Warband and WF&S
                ' label adds modifier to the base 219; for example, modifier 3 gives 222 and
                ' modifier -5 gives 214. Nothing checks the range of modifier, so a value near
                ' Integer.MaxValue takes the sum beyond Integer.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        ' Every Warband and WF&S label uses the same base, so the result depends
                        ' only on modifier unless the label is M&B 1.011.
                        Return 219 + modifier

                    Case "WARBAND:  Native 1.134"
                        Return 219 + modifier

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 219 + modifier

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 219 + modifier

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 219 + modifier

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 219 + modifier

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 219 + modifier

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 219 + modifier

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 219 + modifier

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 219 + modifier

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 219 + modifier

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 219 + modifier

                    Case "M&B:  Native 1.011  (default)"
                        ' M&B 1.011 returns a flat -1 and ignores modifier, so callers get -1 for
                        ' every argument.
                        Return -1

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Script index value
        ''' </summary>
        ''' <returns>constant int</returns>
        Public ReadOnly Property start_adventuring_raise_skills() As Integer
            Get
                ' Only Custom Commander and the two Floris labels return an index, 1494; every
                ' other listed label returns -1.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Return -1

                    Case "WARBAND:  Native 1.134"
                        Return -1

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return -1

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return -1

                    Case "WARBAND:  Custom Commander 1.326"
                        ' Custom Commander shares 1494 with both Floris labels.
                        Return 1494

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return -1

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 1494

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 1494

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return -1

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return -1

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return -1

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return -1

                    Case "M&B:  Native 1.011  (default)"
                        Return -1

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Script index value
        ''' </summary>
        ''' <returns>constant int</returns>
        Public ReadOnly Property post_battle_personality_clash_check() As Integer
            Get
                ' 159 for Native, 1257 AD, Brytenwalda, Custom Commander, Diplomacy and both
                ' Floris labels; 789 for the three Pendor labels; 111 for WF&S and M&B 1.011.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 159

                    Case "WARBAND:  Native 1.134"
                        Return 159

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 159

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 159

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 159

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 159

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 159

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 159

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' All three Pendor labels return 789, well above the 159 used by the other
                        ' Warband mods.
                        Return 789

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 789

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 789

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        ' WF&S and M&B 1.011 share 111, while the Warband Native labels use 159.
                        Return 111

                    Case "M&B:  Native 1.011  (default)"
                        Return 111

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Script index value
        ''' </summary>
        ''' <returns>constant int</returns>
        Public ReadOnly Property cf_food_consumption() As Integer
            Get
                ' Only the WF&S label has an index here, 137; every other listed label returns -1.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Return -1

                    Case "WARBAND:  Native 1.134"
                        Return -1

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return -1

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return -1

                    Case "WARBAND:  Custom Commander 1.326"
                        Return -1

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return -1

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return -1

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return -1

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return -1

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return -1

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return -1

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        ' This 137 is the single non-negative result of this property.
                        Return 137

                    Case "M&B:  Native 1.011  (default)"
                        Return -1

                End Select
            End Get
        End Property

    End Structure
#End Region

#Region "_SimpleTriggers (struct)"
    ''' <summary>
    ''' Function:  Stores constant index values for global variables referred to in Module SimpleTriggers.
    ''' </summary>
    Partial Public Structure _SimpleTriggers
        ''' <summary>
        ''' The only instance field in this part of the structure; the getters below read only
        ''' frmMain.modType, so two instances always return the same values.
        ''' </summary>
        Private filler As Boolean

        ''' <summary>
        ''' Global var index value
        ''' </summary>
        ''' <returns>constant int</returns>
        Public ReadOnly Property Eating() As Integer
            Get
                ' 173 is the common value; Custom Commander gives 282, both Floris labels give
                ' 311, WF&S gives 5 and M&B 1.011 gives 138, so no one value covers every mod.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 173

                    Case "WARBAND:  Native 1.134"
                        Return 173

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 173

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 173

                    Case "WARBAND:  Custom Commander 1.326"
                        ' Custom Commander returns 282, 109 above the common 173.
                        Return 282

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 173

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        ' Both Floris labels return 311 here.
                        Return 311

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 311

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 173

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 173

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 173

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        ' WF&S returns 5, far below the Warband values.
                        Return 5

                    Case "M&B:  Native 1.011  (default)"
                        Return 138

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Global var index value
        ''' </summary>
        ''' <returns>constant int</returns>
        Public ReadOnly Property LordEscapeRates() As Integer
            Get
                ' Every label returns 36 except Brytenwalda, which returns 66.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 36

                    Case "WARBAND:  Native 1.134"
                        Return 36

                    Case "WARBAND:  1257 AD 0.95pre10"
                        Return 36

                    Case "WARBAND:  Brytenwalda 1.332"
                        ' Brytenwalda is the one exception, 30 above the shared 36.
                        Return 66

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 36

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 36

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 36

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 36

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        Return 36

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return 36

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 36

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 36

                    Case "M&B:  Native 1.011  (default)"
                        Return 36

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Global var index value
        ''' </summary>
        ''' <returns>constant int</returns>
        Public ReadOnly Property BanditSpawnTime() As Integer
            Get
                ' 5 for most labels, 11 for 1257 AD, and -1 for the three Pendor labels.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        Return 5

                    Case "WARBAND:  Native 1.134"
                        Return 5

                    Case "WARBAND:  1257 AD 0.95pre10"
                        ' 1257 AD returns 11 instead of the shared 5.
                        Return 11

                    Case "WARBAND:  Brytenwalda 1.332"
                        Return 5

                    Case "WARBAND:  Custom Commander 1.326"
                        Return 5

                    Case "WARBAND:  Diplomacy 3.3.2"
                        Return 5

                    Case "WARBAND:  Floris Mod Pack 2.30"
                        Return 5

                    Case "WARBAND:  Floris Mod Pack 2.40"
                        Return 5

                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        ' The three Pendor labels return -1 here, although they return 36 for
                        ' LordEscapeRates and 173 for Eating.
                        Return -1

                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        Return -1

                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return -1

                    Case "WF&S:  Native 1.138 - 1.139  (default)"
                        Return 5

                    Case "M&B:  Native 1.011  (default)"
                        Return 5

                End Select
            End Get
        End Property

    End Structure
#End Region

End Class
End Namespace

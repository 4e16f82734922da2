' Resolves a set of mod-dependent integers for conversation entries. Each read-only property looks
' up the label held in frmMain.modType and returns the integer recorded for that game or mod. The
' properties keep no state of their own and can be read in any order. Their only input is
' frmMain.modType, so the value returned changes as soon as that label changes. Warband and WF&S
' labels share one value per property, except for a Brytenwalda split in one property, while the
' M&B Native 1.011 label has its own value throughout, and unrecognised labels fall through to
' zero.
Namespace TweakMB
Partial Public Class EFC
#Region "CONVERSATION"
#Region "dialogs"
    Partial Public Structure _Conversation
        #Region "PLAYER TALKS COND_BLOCK_TALK_TO_LORD"
        ''' <summary>
        ''' Returns 22 for every Warband and WF&amp;S label and 21 for the M&amp;B Native 1.011
        ''' label; the getter re-evaluates the Select Case on each read, so no value is held over
        ''' after the selected mod changes.
        ''' </summary>
        Public ReadOnly Property dlga_lord_mission_hunt_down_fugitive_accepted_close_window() As Integer
            Get
                ' A case matches only when the whole label text matches, so the double spaces
                ' after the colon and before "(default)" must be kept exactly; a label written
                ' with single spaces would miss every case and reach the zero fallback.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 22
                    Case "WARBAND:  Native 1.134" : Return 22
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 22
                    Case "WARBAND:  Brytenwalda 1.332" : Return 22
                    Case "WARBAND:  Brytenwalda 1.335" : Return 22
                    Case "WARBAND:  Brytenwalda 1.36" : Return 22
                    Case "WARBAND:  Custom Commander 1.326" : Return 22
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 22
                    Case "WF&S:  Native 1.143  (default)" : Return 22
                    Case "WF&S:  Native 1.138 - 1.139" : Return 22
                    Case "M&B:  Native 1.011  (default)" : Return 21
                End Select
                ' Nothing converted to Integer is 0, so a label not listed above, including an
                ' empty or unset modType, yields 0 rather than raising an error; no listed case
                ' returns 0, so a 0 result always means the label was not recognised.
                Return Nothing
            End Get
        End Property
        ''' <summary>
        ''' Example: with modType set to "M&amp;B:  Native 1.011  (default)" the getter passes every
        ''' Warband and WF&amp;S case and returns 34, while any Warband or WF&amp;S label returns
        ''' 27.
        ''' </summary>
        Public ReadOnly Property dlga_lord_hunt_down_fugitive_reward_accept_lord_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 27
                    Case "WARBAND:  Native 1.134" : Return 27
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 27
                    Case "WARBAND:  Brytenwalda 1.332" : Return 27
                    Case "WARBAND:  Brytenwalda 1.335" : Return 27
                    Case "WARBAND:  Brytenwalda 1.36" : Return 27
                    Case "WARBAND:  Custom Commander 1.326" : Return 27
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 27
                    Case "WF&S:  Native 1.143  (default)" : Return 27
                    Case "WF&S:  Native 1.138 - 1.139" : Return 27
                    ' Here the M&B value is 7 higher than the Warband one, whereas in the first
                    ' property it was 1 lower, so the M&B value cannot be derived from the Warband
                    ' value by a fixed offset and has to be listed in each property.
                    Case "M&B:  Native 1.011  (default)" : Return 34
                End Select
                Return Nothing
            End Get
        End Property
        ''' <summary>
        ''' Gives 26 for the Warband and WF&amp;S labels and 33 for M&amp;B Native 1.011, exactly
        ''' one less than the accept property above under each label.
        ''' </summary>
        Public ReadOnly Property dlga_lord_hunt_down_fugitive_reward_reject_lord_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 26
                    Case "WARBAND:  Native 1.134" : Return 26
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 26
                    Case "WARBAND:  Brytenwalda 1.332" : Return 26
                    Case "WARBAND:  Brytenwalda 1.335" : Return 26
                    Case "WARBAND:  Brytenwalda 1.36" : Return 26
                    Case "WARBAND:  Custom Commander 1.326" : Return 26
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 26
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 26
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 26
                    Case "WF&S:  Native 1.143  (default)" : Return 26
                    Case "WF&S:  Native 1.138 - 1.139" : Return 26
                    Case "M&B:  Native 1.011  (default)" : Return 33
                End Select
                Return Nothing
            End Get
        End Property
        ''' <summary>
        ''' Returns 22 for the Warband and WF&amp;S labels and 29 for M&amp;B Native 1.011; when a
        ''' new mod label is introduced, a Case line has to be added to this and every other
        ''' property here, or that mod reads 0 from each property left out.
        ''' </summary>
        Public ReadOnly Property dlga_lord_hunt_down_fugitive_fail_lord_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 22
                    Case "WARBAND:  Native 1.134" : Return 22
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 22
                    Case "WARBAND:  Brytenwalda 1.332" : Return 22
                    Case "WARBAND:  Brytenwalda 1.335" : Return 22
                    Case "WARBAND:  Brytenwalda 1.36" : Return 22
                    Case "WARBAND:  Custom Commander 1.326" : Return 22
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 22
                    Case "WF&S:  Native 1.143  (default)" : Return 22
                    Case "WF&S:  Native 1.138 - 1.139" : Return 22
                    Case "M&B:  Native 1.011  (default)" : Return 29
                End Select
                Return Nothing
            End Get
        End Property
        ''' <summary>
        ''' Warband labels do not all agree in this property: most return 50, but two Brytenwalda
        ''' labels return 68, so the labels cannot be merged into one shared case.
        ''' </summary>
        Public ReadOnly Property dlga_lord_ask_pardon_after_renounce_peace_lord_pretalk() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 50
                    Case "WARBAND:  Native 1.134" : Return 50
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 50
                    Case "WARBAND:  Brytenwalda 1.332" : Return 50
                    ' Brytenwalda 1.332 still returns 50, so the 68 applies only to the 1.335 and
                    ' 1.36 labels; keeping each Brytenwalda label as its own case is what allows
                    ' this split.
                    Case "WARBAND:  Brytenwalda 1.335" : Return 68
                    Case "WARBAND:  Brytenwalda 1.36" : Return 68
                    Case "WARBAND:  Custom Commander 1.326" : Return 50
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 50
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 50
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 50
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 50
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 50
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 50
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 50
                    Case "WF&S:  Native 1.143  (default)" : Return 50
                    Case "WF&S:  Native 1.138 - 1.139" : Return 50
                    ' M&B Native 1.011 returns 49, one less than the common Warband value of 50
                    ' but not related to the Brytenwalda 68.
                    Case "M&B:  Native 1.011  (default)" : Return 49
                End Select
                Return Nothing
            End Get
        End Property
        ''' <summary>
        ''' Returns 17 for the Warband and WF&amp;S labels and 16 for M&amp;B Native 1.011,
        ''' following the same one-lower pattern as the first property.
        ''' </summary>
        Public ReadOnly Property dlga_lord_ask_pardon_terms_rejected_close_window() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 17
                    Case "WARBAND:  Native 1.134" : Return 17
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 17
                    Case "WARBAND:  Brytenwalda 1.332" : Return 17
                    Case "WARBAND:  Brytenwalda 1.335" : Return 17
                    Case "WARBAND:  Brytenwalda 1.36" : Return 17
                    Case "WARBAND:  Custom Commander 1.326" : Return 17
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 17
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 17
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 17
                    Case "WF&S:  Native 1.143  (default)" : Return 17
                    Case "WF&S:  Native 1.138 - 1.139" : Return 17
                    Case "M&B:  Native 1.011  (default)" : Return 16
                End Select
                Return Nothing
            End Get
        End Property
        ''' <summary>
        ''' Returns 42 for the Warband and WF&amp;S labels and 41 for M&amp;B Native 1.011; this is
        ''' the fourth property in the group where the M&amp;B value is one below the common Warband
        ''' value, alongside the first property and the two pardon properties.
        ''' </summary>
        Public ReadOnly Property dlga_lord_tell_mission_capture_enemy_hero_accepted_close_window() As Integer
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
                    Case "M&B:  Native 1.011  (default)" : Return 41
                End Select
                ' Same zero fallback as the other properties: any modType outside the seventeen
                ' labels listed, fourteen Warband, two WF&S and one M&B, returns 0.
                Return Nothing
            End Get
        End Property
        #End Region
    End Structure
#End Region
#End Region
End Class
End Namespace

' Maps the mod label in frmMain.modType to one integer per game script; the existing doc comments
' describe each value as where that script starts in the mod's scripts file. Each read-only
' property runs its own Select Case over the same seventeen label strings. The structure keeps no
' state, so every read reflects the current modType and nothing is cached. A label that matches no
' Case gives 0, so supporting another mod means adding a Case for it to every property.
Namespace TweakMB
Partial Public Class EFC

    Partial Public Structure _Scripts
        ''' <summary>
        ''' find player_party_morale_values
        ''' </summary>
        ''' <returns>start of script in module_script.txt</returns>
        Public ReadOnly Property get_player_party_morale_values() As Integer
            Get
                ' Labels match only as whole strings, including the two spaces after the colon and
                ' the two spaces before "(default)". A label that differs in spacing or wording
                ' falls through to Case Else.
                Select Case frmMain.modType
                    ' Native 1.143 and Native 1.134 return the same value here, as they do in
                    ' every property of this structure.
                    Case "WARBAND:  Native 1.143  (default)" : Return 202
                    Case "WARBAND:  Native 1.134" : Return 202
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 429
                    ' The three Brytenwalda labels return -1 here. These are the only negative
                    ' results in the structure, and they stay distinct from the 0 given for an
                    ' unknown label.
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return 240
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 202
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 256
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 310
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 202
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 202
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 202
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 202
                    Case "WF&S:  Native 1.143  (default)" : Return 182
                    Case "WF&S:  Native 1.138 - 1.139" : Return 182
                    Case "M&B:  Native 1.011  (default)" : Return 166
                    ' An empty or unmatched label returns 0, the not-found result that every
                    ' property here shares.
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' [#272] random_quests_temp
        ''' </summary>
        ''' <returns>start of script in module_script.txt, may need a little adjustment</returns>
        Public ReadOnly Property get_random_quest() As Integer
            Get
                ' Worked example: with modType set to "WARBAND:  Brytenwalda 1.335" this returns
                ' 3662, the same as Brytenwalda 1.36, while Brytenwalda 1.332 returns 3587.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3537
                    Case "WARBAND:  Native 1.134" : Return 3537
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 3494
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3587
                    Case "WARBAND:  Brytenwalda 1.335" : Return 3662
                    Case "WARBAND:  Brytenwalda 1.36" : Return 3662
                    Case "WARBAND:  Custom Commander 1.326" : Return 3537
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3537
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3537
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3537
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3553
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3553
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3553
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3553
                    ' The default WF&S label gets 3480, while the older WF&S label below shares
                    ' the Warband Native value 3537.
                    Case "WF&S:  Native 1.143  (default)" : Return 3480
                    Case "WF&S:  Native 1.138 - 1.139" : Return 3537
                    ' M&B Native 1.011 gives the smallest known value in this property, 3019.
                    Case "M&B:  Native 1.011  (default)" : Return 3019
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' find cf_check_hero_can_escape_from_player
        ''' </summary>
        ''' <returns>start of script in module_scripts.txt</returns>
        Public ReadOnly Property cf_check_hero_can_escape_from_player() As Integer
            Get
                ' Most labels share 95 here. The exceptions are Custom Commander (130), the four
                ' Prophesy of Pendor labels (108), WF&S default (286) and M&B (42).
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 95
                    Case "WARBAND:  Native 1.134" : Return 95
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 95
                    Case "WARBAND:  Brytenwalda 1.332" : Return 95
                    Case "WARBAND:  Brytenwalda 1.335" : Return 95
                    Case "WARBAND:  Brytenwalda 1.36" : Return 95
                    Case "WARBAND:  Custom Commander 1.326" : Return 130
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 95
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 95
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 95
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 108
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 108
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 108
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 108
                    ' The WF&S default value, 286, is the only one in this property above 130.
                    Case "WF&S:  Native 1.143  (default)" : Return 286
                    Case "WF&S:  Native 1.138 - 1.139" : Return 95
                    Case "M&B:  Native 1.011  (default)" : Return 42
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' find update_volunteer_troops_in_village
        ''' </summary>
        ''' <returns>start of script in module_scripts.txt</returns>
        Public ReadOnly Property update_volunteer_troops_in_village() As Integer
            Get
                ' Values differ even between neighbouring releases of one mod, so each release
                ' label needs its own checked entry. For example, Prophesy of Pendor 3.3 - 3.301
                ' gives 241 while 3.41 gives 236, and Floris 2.30 gives 266 while 2.40 gives 267.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 142
                    Case "WARBAND:  Native 1.134" : Return 142
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 335
                    Case "WARBAND:  Brytenwalda 1.332" : Return 292
                    Case "WARBAND:  Brytenwalda 1.335" : Return 292
                    ' Brytenwalda 1.36 drops to 276, although 1.332 and 1.335 both give 292.
                    Case "WARBAND:  Brytenwalda 1.36" : Return 276
                    Case "WARBAND:  Custom Commander 1.326" : Return 142
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 267
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 266
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 267
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 241
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 241
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 241
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 236
                    Case "WF&S:  Native 1.143  (default)" : Return 233
                    ' The older WF&S label and M&B both fall back to the Warband Native value 142,
                    ' unlike WF&S default at 233.
                    Case "WF&S:  Native 1.138 - 1.139" : Return 142
                    Case "M&B:  Native 1.011  (default)" : Return 142
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' [#1158] game_get_party_prisoner_limit
        ''' </summary>
        ''' <returns>start of script in module_script.txt</returns>
        Public ReadOnly Property game_get_party_prisoner_limit() As Integer
            Get
                ' Returns 26 for most labels. The three Brytenwalda labels give 30 and Custom
                ' Commander gives 38; those are the only other known values.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 26
                    Case "WARBAND:  Native 1.134" : Return 26
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 26
                    Case "WARBAND:  Brytenwalda 1.332" : Return 30
                    Case "WARBAND:  Brytenwalda 1.335" : Return 30
                    Case "WARBAND:  Brytenwalda 1.36" : Return 30
                    Case "WARBAND:  Custom Commander 1.326" : Return 38
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 26
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 26
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 26
                    Case "WF&S:  Native 1.143  (default)" : Return 26
                    Case "WF&S:  Native 1.138 - 1.139" : Return 26
                    Case "M&B:  Native 1.011  (default)" : Return 26
                    ' An unmatched label gives 0 here too, so callers cannot tell an unknown mod
                    ' from a script placed at the very start.
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' [#1159] game_get_prisoner_price
        ''' </summary>
        ''' <returns>start of script in module_script.txt</returns>
        Public ReadOnly Property game_get_prisoner_price() As Integer
            Get
                ' Every listed label returns 40, so the result only separates known labels (40)
                ' from unknown ones (0).
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 40
                    Case "WARBAND:  Native 1.134" : Return 40
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 40
                    Case "WARBAND:  Brytenwalda 1.332" : Return 40
                    Case "WARBAND:  Brytenwalda 1.335" : Return 40
                    Case "WARBAND:  Brytenwalda 1.36" : Return 40
                    Case "WARBAND:  Custom Commander 1.326" : Return 40
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 40
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 40
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 40
                    Case "WF&S:  Native 1.143  (default)" : Return 40
                    Case "WF&S:  Native 1.138 - 1.139" : Return 40
                    Case "M&B:  Native 1.011  (default)" : Return 40
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' [#2174] game_start
        ''' </summary>
        ''' <returns>start of script in module_scripts.txt</returns>
        Public ReadOnly Property game_start() As Integer
            Get
                ' This property has the widest spread of values, from 2944 for Warband Native up
                ' to 11967 for 1257 AD. Diplomacy, at 2947, sits just three past Native.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 2944
                    Case "WARBAND:  Native 1.134" : Return 2944
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 11967
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5997
                    ' Brytenwalda 1.335 and 1.36 differ by nine (7005 against 7014), unlike the
                    ' other properties, where these two labels always share a value.
                    Case "WARBAND:  Brytenwalda 1.335" : Return 7005
                    Case "WARBAND:  Brytenwalda 1.36" : Return 7014
                    Case "WARBAND:  Custom Commander 1.326" : Return 3092
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 2947
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3102
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3181
                    ' All four Prophesy of Pendor labels share 3845 here.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3845
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3845
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3845
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3845
                    ' WF&S default gives 7949, while the older WF&S label keeps the Native 2944.
                    Case "WF&S:  Native 1.143  (default)" : Return 7949
                    Case "WF&S:  Native 1.138 - 1.139" : Return 2944
                    ' M&B Native 1.011 gives 5087, which is higher than the Warband Native value
                    ' even though the M&B values in the other properties are mostly equal or
                    ' lower.
                    Case "M&B:  Native 1.011  (default)" : Return 5087
                    Case Else : Return 0
                End Select
            End Get
        End Property
    End Structure

End Class
End Namespace

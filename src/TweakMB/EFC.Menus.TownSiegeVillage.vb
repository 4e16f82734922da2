' Maps the selected game or mod, read from frmMain.modType, to an integer for each of several
' menus: town, permanent damage, ladder and siege tower construction, village infestation removal,
' peasant training success, and enemy ransom offers. Each read-only property reads frmMain.modType
' again on every access and picks its value through a Select Case over the same seventeen label
' strings, so the result follows whichever mod is selected at the moment of the call. The
' properties share no state and need no call order. A label that is not listed yields the Integer
' default of 0, which is distinct from the -1 that some entries return explicitly.
Namespace TweakMB
Partial Public Class EFC
    Partial Public Structure _Menus
        ''' <summary>
        ''' The value differs by mod: 567 for Warband Native, 1257 AD, both Floris entries and both
        ''' WF&amp;S entries; 687 for Pendor 3.204 and 3.205; 691 for Pendor 3.3 - 3.301; 730 for
        ''' Pendor 3.41; and 446 for M&amp;B Native. The three Brytenwalda entries, Custom Commander
        ''' and Diplomacy return -1.
        ''' </summary>
        Public ReadOnly Property menu_town() As Integer
            Get
                ' Each case compares the whole string, so a label must repeat the two spaces after
                ' the colon and before "(default)". For example, "WARBAND:  Native 1.143
                ' (default)" with a single space matches no case, and the property returns 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 567
                    Case "WARBAND:  Native 1.134" : Return 567
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 567
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 567
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 567
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 687
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 687
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 691
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 730
                    Case "WF&S:  Native 1.143  (default)" : Return 567
                    Case "WF&S:  Native 1.138 - 1.139" : Return 567
                    Case "M&B:  Native 1.011  (default)" : Return 446
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every listed label returns 109, so the Select Case only separates listed labels, which
        ''' give 109, from unlisted ones, which give 0.
        ''' </summary>
        Public ReadOnly Property menu_permanent_damage() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 109
                    Case "WARBAND:  Native 1.134" : Return 109
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 109
                    Case "WARBAND:  Brytenwalda 1.332" : Return 109
                    Case "WARBAND:  Brytenwalda 1.335" : Return 109
                    Case "WARBAND:  Brytenwalda 1.36" : Return 109
                    Case "WARBAND:  Custom Commander 1.326" : Return 109
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 109
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 109
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 109
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 109
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 109
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 109
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 109
                    Case "WF&S:  Native 1.143  (default)" : Return 109
                    Case "WF&S:  Native 1.138 - 1.139" : Return 109
                    Case "M&B:  Native 1.011  (default)" : Return 109
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every label returns 57 except Brytenwalda 1.335 and 1.36, which return -1. Brytenwalda
        ''' 1.332 still returns 57, so the three Brytenwalda entries are not interchangeable here
        ''' and must be edited one by one.
        ''' </summary>
        Public ReadOnly Property menu_construct_ladders() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 57
                    Case "WARBAND:  Native 1.134" : Return 57
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 57
                    Case "WARBAND:  Brytenwalda 1.332" : Return 57
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return 57
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 57
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 57
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 57
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 57
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 57
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 57
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 57
                    Case "WF&S:  Native 1.143  (default)" : Return 57
                    Case "WF&S:  Native 1.138 - 1.139" : Return 57
                    Case "M&B:  Native 1.011  (default)" : Return 57
                End Select
            End Get
        End Property

        ''' <summary>
        ''' All seventeen labels return 53, so the result changes only for an unlisted label, which
        ''' gives 0, as in menu_permanent_damage.
        ''' </summary>
        Public ReadOnly Property menu_construct_siege_tower() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 53
                    Case "WARBAND:  Native 1.134" : Return 53
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 53
                    Case "WARBAND:  Brytenwalda 1.332" : Return 53
                    Case "WARBAND:  Brytenwalda 1.335" : Return 53
                    Case "WARBAND:  Brytenwalda 1.36" : Return 53
                    Case "WARBAND:  Custom Commander 1.326" : Return 53
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 53
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 53
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 53
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 53
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 53
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 53
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 53
                    Case "WF&S:  Native 1.143  (default)" : Return 53
                    Case "WF&S:  Native 1.138 - 1.139" : Return 53
                    Case "M&B:  Native 1.011  (default)" : Return 53
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every Warband and WF&amp;S label returns 36. Only "M&amp;B:  Native 1.011  (default)"
        ''' returns -1, so that game gets a value distinct from both the listed mods and an unknown
        ''' label, which gives 0.
        ''' </summary>
        Public ReadOnly Property menu_village_infestation_removed() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 36
                    Case "WARBAND:  Native 1.134" : Return 36
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 36
                    Case "WARBAND:  Brytenwalda 1.332" : Return 36
                    Case "WARBAND:  Brytenwalda 1.335" : Return 36
                    Case "WARBAND:  Brytenwalda 1.36" : Return 36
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
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' All seventeen labels return 35. Only an unmatched modType changes the result, to 0.
        ''' </summary>
        Public ReadOnly Property menu_train_peasants_against_bandits_success() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 35
                    Case "WARBAND:  Native 1.134" : Return 35
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 35
                    Case "WARBAND:  Brytenwalda 1.332" : Return 35
                    Case "WARBAND:  Brytenwalda 1.335" : Return 35
                    Case "WARBAND:  Brytenwalda 1.36" : Return 35
                    Case "WARBAND:  Custom Commander 1.326" : Return 35
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 35
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 35
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 35
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 35
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 35
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 35
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 35
                    Case "WF&S:  Native 1.143  (default)" : Return 35
                    Case "WF&S:  Native 1.138 - 1.139" : Return 35
                    Case "M&B:  Native 1.011  (default)" : Return 35
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This is the most varied mapping in the set. Only Warband Native 1.143 returns 73. 1257
        ''' AD, the three Brytenwalda entries, Diplomacy and both Floris entries return 54. The rest
        ''' return 40, including Warband Native 1.134, Custom Commander, every Pendor entry, both
        ''' WF&amp;S entries and M&amp;B.
        ''' </summary>
        Public ReadOnly Property menu_enemy_offer_ransom_for_prisoner() As Integer
            Get
                ' The game prefix is part of the compared string. For example, "WF&S:  Native
                ' 1.143  (default)" gives 40, not the 73 of the Warband label with the same
                ' version text, so a new entry cannot be copied from another game's line without
                ' checking its value.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 73
                    Case "WARBAND:  Native 1.134" : Return 40
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 54
                    Case "WARBAND:  Brytenwalda 1.332" : Return 54
                    Case "WARBAND:  Brytenwalda 1.335" : Return 54
                    Case "WARBAND:  Brytenwalda 1.36" : Return 54
                    Case "WARBAND:  Custom Commander 1.326" : Return 40
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 54
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 54
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 54
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 40
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 40
                    Case "WF&S:  Native 1.143  (default)" : Return 40
                    Case "WF&S:  Native 1.138 - 1.139" : Return 40
                    Case "M&B:  Native 1.011  (default)" : Return 40
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace

' Maps the game or mod currently chosen in frmMain.modType to integer values for named scene and
' script entries. Every property in the nested _Scenes and _Scripts structures is a read-only
' getter that runs Select Case over the same list of mod-type strings and returns the number given
' for the matching case. Nothing is cached, so each read reflects whatever modType holds at that
' moment. A string outside the list makes every property return 0, so supporting another mod means
' adding a Case with the exact same text to each property.
Namespace TweakMB
Partial Public Class EFC

#Region "Specifications"

#Region "_Scenes"

    Partial Structure _Scenes

        ''' <summary>
        ''' Every listed mod yields 11 here, so the result only changes when modType is outside the
        ''' list, which yields 0. Giving one mod a different number means editing only that mod's
        ''' Case line.
        ''' </summary>
        Public ReadOnly Property scn_random_scene_snow() As Integer
            Get
                ' When no Case matches, value is never assigned, so the Integer default of 0 is
                ' returned. An empty or Nothing modType also ends up here, because VB string
                ' comparison treats Nothing as an empty string and no Case is empty.
                Dim value As Integer
                ' Each Case compares the whole string, so spacing must match frmMain.modType
                ' exactly, such as the two spaces after each colon and before "(default)". A
                ' near-miss spelling raises no error and falls through to 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : value = 11
                    Case "WARBAND:  Native 1.134" : value = 11
                    Case "WARBAND:  1257 AD 0.95pre10" : value = 11
                    Case "WARBAND:  Brytenwalda 1.332" : value = 11
                    Case "WARBAND:  Brytenwalda 1.335" : value = 11
                    Case "WARBAND:  Brytenwalda 1.36" : value = 11
                    Case "WARBAND:  Custom Commander 1.326" : value = 11
                    Case "WARBAND:  Diplomacy 3.3.2" : value = 11
                    Case "WARBAND:  Floris Mod Pack 2.30" : value = 11
                    Case "WARBAND:  Floris Mod Pack 2.40" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.204" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.205" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.41" : value = 11
                    Case "WF&S:  Native 1.143  (default)" : value = 11
                    Case "WF&S:  Native 1.138 - 1.139" : value = 11
                    Case "M&B:  Native 1.011  (default)" : value = 11

                End Select
                ' Example: with modType "WF&S:  Native 1.138 - 1.139" the matching Case sets value
                ' to 11, and 11 is returned. With "WARBAND:  Native 1.150", no Case matches and 0
                ' is returned.
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Same case list and the same value, 11, as scn_random_scene_snow. A mod added to one
        ''' scene property but not this one silently returns 0 here.
        ''' </summary>
        Public ReadOnly Property scn_random_scene_desert() As Integer
            Get
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : value = 11
                    Case "WARBAND:  Native 1.134" : value = 11
                    Case "WARBAND:  1257 AD 0.95pre10" : value = 11
                    Case "WARBAND:  Brytenwalda 1.332" : value = 11
                    Case "WARBAND:  Brytenwalda 1.335" : value = 11
                    Case "WARBAND:  Brytenwalda 1.36" : value = 11
                    Case "WARBAND:  Custom Commander 1.326" : value = 11
                    Case "WARBAND:  Diplomacy 3.3.2" : value = 11
                    Case "WARBAND:  Floris Mod Pack 2.30" : value = 11
                    Case "WARBAND:  Floris Mod Pack 2.40" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.204" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.205" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.41" : value = 11
                    Case "WF&S:  Native 1.143  (default)" : value = 11
                    Case "WF&S:  Native 1.138 - 1.139" : value = 11
                    Case "M&B:  Native 1.011  (default)" : value = 11

                End Select
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Same pattern: 11 for every listed mod and 0 otherwise. The list has to stay in step with
        ''' the other scene properties by hand.
        ''' </summary>
        Public ReadOnly Property scn_random_scene_steppe_forest() As Integer
            Get
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : value = 11
                    Case "WARBAND:  Native 1.134" : value = 11
                    Case "WARBAND:  1257 AD 0.95pre10" : value = 11
                    Case "WARBAND:  Brytenwalda 1.332" : value = 11
                    Case "WARBAND:  Brytenwalda 1.335" : value = 11
                    Case "WARBAND:  Brytenwalda 1.36" : value = 11
                    Case "WARBAND:  Custom Commander 1.326" : value = 11
                    Case "WARBAND:  Diplomacy 3.3.2" : value = 11
                    Case "WARBAND:  Floris Mod Pack 2.30" : value = 11
                    Case "WARBAND:  Floris Mod Pack 2.40" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.204" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.205" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.41" : value = 11
                    Case "WF&S:  Native 1.143  (default)" : value = 11
                    Case "WF&S:  Native 1.138 - 1.139" : value = 11
                    Case "M&B:  Native 1.011  (default)" : value = 11

                End Select
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Identical in shape to the other scene getters. The mod strings are repeated rather than
        ''' shared, so renaming a mod string in frmMain means editing this list too.
        ''' </summary>
        Public ReadOnly Property scn_random_scene_plain_forest() As Integer
            Get
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : value = 11
                    Case "WARBAND:  Native 1.134" : value = 11
                    Case "WARBAND:  1257 AD 0.95pre10" : value = 11
                    Case "WARBAND:  Brytenwalda 1.332" : value = 11
                    Case "WARBAND:  Brytenwalda 1.335" : value = 11
                    Case "WARBAND:  Brytenwalda 1.36" : value = 11
                    Case "WARBAND:  Custom Commander 1.326" : value = 11
                    Case "WARBAND:  Diplomacy 3.3.2" : value = 11
                    Case "WARBAND:  Floris Mod Pack 2.30" : value = 11
                    Case "WARBAND:  Floris Mod Pack 2.40" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.204" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.205" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.41" : value = 11
                    Case "WF&S:  Native 1.143  (default)" : value = 11
                    Case "WF&S:  Native 1.138 - 1.139" : value = 11
                    Case "M&B:  Native 1.011  (default)" : value = 11

                End Select
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Returns 11 for each of the seventeen listed mod strings and 0 for any other modType.
        ''' </summary>
        Public ReadOnly Property scn_random_scene_snow_forest() As Integer
            Get
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : value = 11
                    Case "WARBAND:  Native 1.134" : value = 11
                    Case "WARBAND:  1257 AD 0.95pre10" : value = 11
                    Case "WARBAND:  Brytenwalda 1.332" : value = 11
                    Case "WARBAND:  Brytenwalda 1.335" : value = 11
                    Case "WARBAND:  Brytenwalda 1.36" : value = 11
                    Case "WARBAND:  Custom Commander 1.326" : value = 11
                    Case "WARBAND:  Diplomacy 3.3.2" : value = 11
                    Case "WARBAND:  Floris Mod Pack 2.30" : value = 11
                    Case "WARBAND:  Floris Mod Pack 2.40" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.204" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.205" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.41" : value = 11
                    Case "WF&S:  Native 1.143  (default)" : value = 11
                    Case "WF&S:  Native 1.138 - 1.139" : value = 11
                    Case "M&B:  Native 1.011  (default)" : value = 11

                End Select
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Last of the scene getters. Like the others, it reads modType on every call, so a change
        ''' of mod selection is seen on the next read.
        ''' </summary>
        Public ReadOnly Property scn_random_scene_desert_forest() As Integer
            Get
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : value = 11
                    Case "WARBAND:  Native 1.134" : value = 11
                    Case "WARBAND:  1257 AD 0.95pre10" : value = 11
                    Case "WARBAND:  Brytenwalda 1.332" : value = 11
                    Case "WARBAND:  Brytenwalda 1.335" : value = 11
                    Case "WARBAND:  Brytenwalda 1.36" : value = 11
                    Case "WARBAND:  Custom Commander 1.326" : value = 11
                    Case "WARBAND:  Diplomacy 3.3.2" : value = 11
                    Case "WARBAND:  Floris Mod Pack 2.30" : value = 11
                    Case "WARBAND:  Floris Mod Pack 2.40" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.204" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.205" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : value = 11
                    Case "WARBAND:  Prophesy of Pendor 3.41" : value = 11
                    Case "WF&S:  Native 1.143  (default)" : value = 11
                    Case "WF&S:  Native 1.138 - 1.139" : value = 11
                    Case "M&B:  Native 1.011  (default)" : value = 11

                End Select
                Return value
            End Get
        End Property

    End Structure

#End Region

#Region "_Scripts"

    Partial Structure _Scripts

        ''' <summary>
        ''' Gives this part of the structure an instance field. A Visual Basic structure must
        ''' declare at least one instance variable or non-shared event across its declarations.
        ''' </summary>
        Private filler As Boolean

#Region "deprecated"

#End Region
#Region "party"

#Region "party: companions"

        ''' <summary>
        ''' Unlike the scene values, this number differs by mod. The Native, 1257 AD, Diplomacy and
        ''' M&amp;B strings give 52, Custom Commander gives 64, and the Pendor strings give 56.
        ''' </summary>
        Public ReadOnly Property game_get_party_companion_limit() As Integer
            Get
                ' Defaults to 0 when modType matches none of the listed strings. A caller
                ' therefore sees 0 for an unknown mod, which is distinct from every listed result.
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : value = 52
                    Case "WARBAND:  Native 1.134" : value = 52
                    Case "WARBAND:  1257 AD 0.95pre10" : value = 52
                    ' All three Brytenwalda strings return -1 rather than a positive number. A
                    ' caller that checks for 0 to detect an unrecognised mod will not catch this
                    ' case, and arithmetic on the result must allow for a negative value.
                    Case "WARBAND:  Brytenwalda 1.332" : value = -1
                    Case "WARBAND:  Brytenwalda 1.335" : value = -1
                    Case "WARBAND:  Brytenwalda 1.36" : value = -1
                    Case "WARBAND:  Custom Commander 1.326" : value = 64
                    Case "WARBAND:  Diplomacy 3.3.2" : value = 52
                    ' The two Floris versions differ, 166 against 170. Picking the wrong version
                    ' string gives a value off by four rather than any error.
                    Case "WARBAND:  Floris Mod Pack 2.30" : value = 166
                    Case "WARBAND:  Floris Mod Pack 2.40" : value = 170
                    Case "WARBAND:  Prophesy of Pendor 3.204" : value = 56
                    Case "WARBAND:  Prophesy of Pendor 3.205" : value = 56
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : value = 56
                    Case "WARBAND:  Prophesy of Pendor 3.41" : value = 56
                    ' The two WF&S entries also differ, 163 for the 1.143 string and 127 for the
                    ' 1.138 - 1.139 string. Version text in modType must therefore be exact.
                    Case "WF&S:  Native 1.143  (default)" : value = 163
                    Case "WF&S:  Native 1.138 - 1.139" : value = 127
                    ' M&B gives 52, the same as Native Warband, so these two entries cannot be
                    ' told apart by this value alone.
                    Case "M&B:  Native 1.011  (default)" : value = 52

                End Select
                ' Example: modType "WARBAND:  Floris Mod Pack 2.40" matches the Floris 2.40 Case,
                ' so value becomes 170 and 170 is returned. "WARBAND:  Brytenwalda 1.36" returns
                ' -1, and an unlisted string returns 0.
                Return value
            End Get
        End Property

#End Region

#Region "custom commander_tweak"

#End Region

#End Region

    End Structure

#End Region

#End Region

End Class
End Namespace

' Supplies, for each supported game or mod, fixed integers used by the cattle movement speed and
' bandit party size tweaks, alongside string fields that hold bandit party values. Each integer
' property reads the shared selection text frmMain.modType and returns the number listed for that
' exact text in a Select Case. The result therefore depends only on that selection and never on
' the structure instance the property is called through. The string fields of _BanditPartySizes
' are plain public storage that callers fill and read; nothing here converts them or checks them
' against the integer properties. frmMain.modType should be set before any property is read,
' because text matching none of the listed cases leaves the getter without a Return, and an
' Integer property then yields 0.
Option Explicit On
Option Strict On

Imports System.ComponentModel

Namespace MB_test
Partial Public Class Tweak

    Partial Public Structure _CattleMoveSpeed

        ''' <summary>
        ''' Gives 4 for every one of the 13 listed mod texts, so an unrecognised selection reads as
        ''' 0, a value no listed case returns.
        ''' </summary>
        Public ReadOnly Property MoveSpeedField As Integer
            Get
                ' Each Case label is compared with the whole selection text, so a label that
                ' differs by a single character, such as the double space after each colon, falls
                ' through to Case Else.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"  'WB 1.143 Native
                        Return 4
                    Case "WARBAND:  Native 1.134"  'WB 1.134 Native
                        Return 4
                    Case "WARBAND:  1257 AD 0.95pre10"  '1257AD 0.95
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.332"  'Bryt 1.332
                        Return 4
                    Case "WARBAND:  Custom Commander 1.326"  'CC 1.326
                        Return 4
                    Case "WARBAND:  Diplomacy 3.3.2"  'Diplo 3.3.2
                        Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30"  'Floris 2.30
                        Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40"  'Floris 2.40
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204"  'Pendor 3.204
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205"  'Pendor 3.205
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"  'Pendor 3.301
                        Return 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)"  'WF&S 1.138 Native
                        Return 4
                    Case "M&B:  Native 1.011  (default)"  'M&B 1.011 Native
                        Return 4
                    ' No Return on this path, so the getter ends with the Integer default of 0;
                    ' this applies to any selection not listed, including the one named in the
                    ' trailing comment.
                    Case Else '("Mount & Blade Game")  'M&B Original Game
                        'do nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 2 for all 13 listed mods, half the value given by MoveSpeedField and
        ''' PathFindingSkillField. Adding a mod means adding a matching Case here and in every
        ''' sibling property, or the properties that lack it will read 0 for that mod.
        ''' </summary>
        Public ReadOnly Property RidingSkillField As Integer
            Get
                ' Same selection text and the same 13 labels as the other properties, so the label
                ' strings must be kept identical across all of them.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"  'WB 1.143 Native
                        Return 2
                    Case "WARBAND:  Native 1.134"  'WB 1.134 Native
                        Return 2
                    Case "WARBAND:  1257 AD 0.95pre10"  '1257AD 0.95
                        Return 2
                    Case "WARBAND:  Brytenwalda 1.332"  'Bryt 1.332
                        Return 2
                    Case "WARBAND:  Custom Commander 1.326"  'CC 1.326
                        Return 2
                    Case "WARBAND:  Diplomacy 3.3.2"  'Diplo 3.3.2
                        Return 2
                    Case "WARBAND:  Floris Mod Pack 2.30"  'Floris 2.30
                        Return 2
                    Case "WARBAND:  Floris Mod Pack 2.40"  'Floris 2.40
                        Return 2
                    Case "WARBAND:  Prophesy of Pendor 3.204"  'Pendor 3.204
                        Return 2
                    Case "WARBAND:  Prophesy of Pendor 3.205"  'Pendor 3.205
                        Return 2
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"  'Pendor 3.301
                        Return 2
                    Case "WF&S:  Native 1.138 - 1.139  (default)"  'WF&S 1.138 Native
                        Return 2
                    Case "M&B:  Native 1.011  (default)"  'M&B 1.011 Native
                        Return 2
                    ' Unlisted selections fall through here and read 0.
                    Case Else '("Mount & Blade Game")  'M&B Original Game
                        'do nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same 13 cases and the same value 4 as MoveSpeedField, so for any listed mod the two
        ''' agree; they are separate Select blocks, so changing one does not change the other.
        ''' </summary>
        Public ReadOnly Property PathFindingSkillField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"  'WB 1.143 Native
                        Return 4
                    Case "WARBAND:  Native 1.134"  'WB 1.134 Native
                        Return 4
                    Case "WARBAND:  1257 AD 0.95pre10"  '1257AD 0.95
                        Return 4
                    Case "WARBAND:  Brytenwalda 1.332"  'Bryt 1.332
                        Return 4
                    Case "WARBAND:  Custom Commander 1.326"  'CC 1.326
                        Return 4
                    Case "WARBAND:  Diplomacy 3.3.2"  'Diplo 3.3.2
                        Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30"  'Floris 2.30
                        Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40"  'Floris 2.40
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204"  'Pendor 3.204
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205"  'Pendor 3.205
                        Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"  'Pendor 3.301
                        Return 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)"  'WF&S 1.138 Native
                        Return 4
                    Case "M&B:  Native 1.011  (default)"  'M&B 1.011 Native
                        Return 4
                    ' As above, an unmatched selection ends without Return and reads 0.
                    Case Else '("Mount & Blade Game")  'M&B Original Game
                        'do nothing
                End Select
            End Get
        End Property

    End Structure

    Partial Public Structure _BanditPartySizes

        ''' <summary>
        ''' Minimum and maximum looter party sizes held as text; the structure stores whatever
        ''' string is assigned, with no parsing, range check or check that Min is not above Max.
        ''' </summary>
        Public LootersMin As String
        Public LootersMax As String

        ''' <summary>
        ''' Manhunters have a Min/Max pair like the other kinds, but no Parties field among those
        ''' declared below.
        ''' </summary>
        Public ManhuntersMin As String
        Public ManhuntersMax As String

        Public SteppeBanditsMin As String
        Public SteppeBanditsMax As String

        ''' <summary>
        ''' Forest, mountain, desert, tundra and sea raider limits follow the same Min/Max text
        ''' pairing; because this is a Structure, assigning one _BanditPartySizes to another copies
        ''' every one of these fields together.
        ''' </summary>
        Public ForestBanditsMin As String
        Public ForestBanditsMax As String

        Public MountainBanditsMin As String
        Public MountainBanditsMax As String

        Public DesertBanditsMin As String
        Public DesertBanditsMax As String

        Public TundraBanditsMin As String
        Public TundraBanditsMax As String

        Public SeaRaidersBanditsMin As String
        Public SeaRaidersBanditsMax As String

        ''' <summary>
        ''' Each Parties value is a single string with no Min/Max companion, one per bandit kind
        ''' except manhunters.
        ''' </summary>
        Public LootersParties As String
        Public SteppeBanditsParties As String
        Public ForestBanditsParties As String
        Public MountainBanditsParties As String
        Public SeaRaidersParties As String
        Public DesertBanditsParties As String
        Public TundraBanditsParties As String

        ''' <summary>
        ''' SpawnTime is one text value for the whole structure, not one per bandit kind.
        ''' </summary>
        Public SpawnTime As String


        ''' <summary>
        ''' Returns 8 for most listed mods but 16 for the three Pendor selections. It pairs with
        ''' LootersMaxField, which is exactly one higher in every listed case (8 to 9, 16 to 17).
        ''' </summary>
        Public ReadOnly Property LootersMinField As Integer
            Get
                ' The 13 labels are distinct texts, so at most one Case can match and their order
                ' does not change the result.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"  'WB 1.143 Native
                        Return 8
                    Case "WARBAND:  Native 1.134"  'WB 1.134 Native
                        Return 8
                    Case "WARBAND:  1257 AD 0.95pre10"  '1257AD 0.95
                        Return 8
                    Case "WARBAND:  Brytenwalda 1.332"  'Bryt 1.332
                        Return 8
                    Case "WARBAND:  Custom Commander 1.326"  'CC 1.326
                        Return 8
                    Case "WARBAND:  Diplomacy 3.3.2"  'Diplo 3.3.2
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30"  'Floris 2.30
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40"  'Floris 2.40
                        Return 8
                    ' All three Pendor entries share 16, so another Pendor selection text needs
                    ' its own Case with this value or it will read 0.
                    Case "WARBAND:  Prophesy of Pendor 3.204"  'Pendor 3.204
                        Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205"  'Pendor 3.205
                        Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"  'Pendor 3.301
                        Return 16
                    Case "WF&S:  Native 1.138 - 1.139  (default)"  'WF&S 1.138 Native
                        Return 8
                    Case "M&B:  Native 1.011  (default)"  'M&B 1.011 Native
                        Return 8
                    ' Unlisted selection: the getter returns 0, which is below every listed
                    ' minimum.
                    Case Else '("Mount & Blade Game")  'M&B Original Game
                        'do nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 9, or 17 for Pendor; with a Pendor 3.205 selection, the looter pair reads 16 and
        ''' 17, the Min property plus one.
        ''' </summary>
        Public ReadOnly Property LootersMaxField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"  'WB 1.143 Native
                        Return 9
                    Case "WARBAND:  Native 1.134"  'WB 1.134 Native
                        Return 9
                    Case "WARBAND:  1257 AD 0.95pre10"  '1257AD 0.95
                        Return 9
                    Case "WARBAND:  Brytenwalda 1.332"  'Bryt 1.332
                        Return 9
                    Case "WARBAND:  Custom Commander 1.326"  'CC 1.326
                        Return 9
                    Case "WARBAND:  Diplomacy 3.3.2"  'Diplo 3.3.2
                        Return 9
                    Case "WARBAND:  Floris Mod Pack 2.30"  'Floris 2.30
                        Return 9
                    Case "WARBAND:  Floris Mod Pack 2.40"  'Floris 2.40
                        Return 9
                    ' The Pendor rows here must move together with the Pendor rows in
                    ' LootersMinField to keep the one-apart pairing.
                    Case "WARBAND:  Prophesy of Pendor 3.204"  'Pendor 3.204
                        Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.205"  'Pendor 3.205
                        Return 17
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"  'Pendor 3.301
                        Return 17
                    Case "WF&S:  Native 1.138 - 1.139  (default)"  'WF&S 1.138 Native
                        Return 9
                    Case "M&B:  Native 1.011  (default)"  'M&B 1.011 Native
                        Return 9
                    Case Else '("Mount & Blade Game")  'M&B Original Game
                        'do nothing
                End Select
            End Get
        End Property


        ''' <summary>
        ''' Returns 8 for all 13 listed mods, Pendor included, so unlike the looter pair, the
        ''' manhunter pair does not vary with the selection.
        ''' </summary>
        Public ReadOnly Property ManhuntersMinField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"  'WB 1.143 Native
                        Return 8
                    Case "WARBAND:  Native 1.134"  'WB 1.134 Native
                        Return 8
                    Case "WARBAND:  1257 AD 0.95pre10"  '1257AD 0.95
                        Return 8
                    Case "WARBAND:  Brytenwalda 1.332"  'Bryt 1.332
                        Return 8
                    Case "WARBAND:  Custom Commander 1.326"  'CC 1.326
                        Return 8
                    Case "WARBAND:  Diplomacy 3.3.2"  'Diplo 3.3.2
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30"  'Floris 2.30
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40"  'Floris 2.40
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204"  'Pendor 3.204
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205"  'Pendor 3.205
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"  'Pendor 3.301
                        Return 8
                    Case "WF&S:  Native 1.138 - 1.139  (default)"  'WF&S 1.138 Native
                        Return 8
                    Case "M&B:  Native 1.011  (default)"  'M&B 1.011 Native
                        Return 8
                    Case Else '("Mount & Blade Game")  'M&B Original Game
                        'do nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 9 in every listed case, one above ManhuntersMinField; with an unlisted selection
        ''' both read 0 and the one-apart pattern no longer holds.
        ''' </summary>
        Public ReadOnly Property ManhuntersMaxField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"  'WB 1.143 Native
                        Return 9
                    Case "WARBAND:  Native 1.134"  'WB 1.134 Native
                        Return 9
                    Case "WARBAND:  1257 AD 0.95pre10"  '1257AD 0.95
                        Return 9
                    Case "WARBAND:  Brytenwalda 1.332"  'Bryt 1.332
                        Return 9
                    Case "WARBAND:  Custom Commander 1.326"  'CC 1.326
                        Return 9
                    Case "WARBAND:  Diplomacy 3.3.2"  'Diplo 3.3.2
                        Return 9
                    Case "WARBAND:  Floris Mod Pack 2.30"  'Floris 2.30
                        Return 9
                    Case "WARBAND:  Floris Mod Pack 2.40"  'Floris 2.40
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.204"  'Pendor 3.204
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.205"  'Pendor 3.205
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"  'Pendor 3.301
                        Return 9
                    Case "WF&S:  Native 1.138 - 1.139  (default)"  'WF&S 1.138 Native
                        Return 9
                    Case "M&B:  Native 1.011  (default)"  'M&B 1.011 Native
                        Return 9
                    Case Else '("Mount & Blade Game")  'M&B Original Game
                        'do nothing
                End Select
            End Get
        End Property


        ''' <summary>
        ''' Returns 8 except for Brytenwalda, which gets 12; with modType set to the Brytenwalda
        ''' text the steppe pair reads 12 and 13, while every other listed mod reads 8 and 9.
        ''' </summary>
        Public ReadOnly Property SteppeBanditsMinField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"  'WB 1.143 Native
                        Return 8
                    Case "WARBAND:  Native 1.134"  'WB 1.134 Native
                        Return 8
                    Case "WARBAND:  1257 AD 0.95pre10"  '1257AD 0.95
                        Return 8
                    ' Brytenwalda is the only listed mod whose steppe value differs; Pendor, which
                    ' differs for looters, uses the common 8 here.
                    Case "WARBAND:  Brytenwalda 1.332"  'Bryt 1.332
                        Return 12
                    Case "WARBAND:  Custom Commander 1.326"  'CC 1.326
                        Return 8
                    Case "WARBAND:  Diplomacy 3.3.2"  'Diplo 3.3.2
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30"  'Floris 2.30
                        Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40"  'Floris 2.40
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204"  'Pendor 3.204
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205"  'Pendor 3.205
                        Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"  'Pendor 3.301
                        Return 8
                    Case "WF&S:  Native 1.138 - 1.139  (default)"  'WF&S 1.138 Native
                        Return 8
                    Case "M&B:  Native 1.011  (default)"  'M&B 1.011 Native
                        Return 8
                    Case Else '("Mount & Blade Game")  'M&B Original Game
                        'do nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Mirrors SteppeBanditsMinField plus one: 9 for most listed mods and 13 for Brytenwalda.
        ''' </summary>
        Public ReadOnly Property SteppeBanditsMaxField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)"  'WB 1.143 Native
                        Return 9
                    Case "WARBAND:  Native 1.134"  'WB 1.134 Native
                        Return 9
                    Case "WARBAND:  1257 AD 0.95pre10"  '1257AD 0.95
                        Return 9
                    ' This row must stay in step with the Brytenwalda Case in
                    ' SteppeBanditsMinField to keep the one-apart pairing.
                    Case "WARBAND:  Brytenwalda 1.332"  'Bryt 1.332
                        Return 13
                    Case "WARBAND:  Custom Commander 1.326"  'CC 1.326
                        Return 9
                    Case "WARBAND:  Diplomacy 3.3.2"  'Diplo 3.3.2
                        Return 9
                    Case "WARBAND:  Floris Mod Pack 2.30"  'Floris 2.30
                        Return 9
                    Case "WARBAND:  Floris Mod Pack 2.40"  'Floris 2.40
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.204"  'Pendor 3.204
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.205"  'Pendor 3.205
                        Return 9
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"  'Pendor 3.301
                        Return 9
                    Case "WF&S:  Native 1.138 - 1.139  (default)"  'WF&S 1.138 Native
                        Return 9
                    Case "M&B:  Native 1.011  (default)"  'M&B 1.011 Native
                        Return 9
                    ' As in every property above, an unmatched selection ends the getter without
                    ' Return and yields 0.
                    Case Else '("Mount & Blade Game")  'M&B Original Game
                        'do nothing
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace

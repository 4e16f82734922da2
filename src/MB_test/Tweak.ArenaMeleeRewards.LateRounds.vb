' Supplies a set of integer constants for rounds four and five of the arena melee rewards, each
' chosen by which game or mod is currently selected. Every read-only property reads
' frmMain.modType when it is called and compares it against the same thirteen recognised mod
' strings. It returns one fixed number shared by all of those mods, or 0 when the selection
' matches none. The structure holds no state of its own, so any instance gives the same answers,
' and they change as soon as the selection on frmMain changes. Adding a mod means adding its
' string to every property: a property that lacks it returns 0 for that mod while the others still
' return their numbers.
Namespace MB_test
Partial Public Class Tweak

    '------------------------------------------------------------------------------------------------------------------------------------------------------------
    '------------------------------------------------------------------------------------------------------------------------------------------------------------
    Partial Public Structure _ArenaMeleeRewards
        '------------------------------------------------------------------------------------------------------------------------------------------------------------
        ReadOnly Property Round4RewardField() As Integer
            Get
                ' Copies the selection into a local once, so all thirteen comparisons below test
                ' the same value within one call; for example, with "WARBAND:  Diplomacy 3.3.2"
                ' the sixth test matches and the property returns 24.
                Dim _modType = frmMain.modType
                ' Each test compares the whole string, so the text must match frmMain.modType
                ' exactly as the = operator compares it, including the doubled spaces after the
                ' colon and before "(default)"; a single-space variant falls through to 0.
                If _modType = "WARBAND:  Native 1.143  (default)" Then Return 24
                If _modType = "WARBAND:  Native 1.134" Then Return 24
                If _modType = "WARBAND:  1257 AD 0.95pre10" Then Return 24
                If _modType = "WARBAND:  Brytenwalda 1.332" Then Return 24
                If _modType = "WARBAND:  Custom Commander 1.326" Then Return 24
                If _modType = "WARBAND:  Diplomacy 3.3.2" Then Return 24
                If _modType = "WARBAND:  Floris Mod Pack 2.30" Then Return 24
                If _modType = "WARBAND:  Floris Mod Pack 2.40" Then Return 24
                If _modType = "WARBAND:  Prophesy of Pendor 3.204" Then Return 24
                If _modType = "WARBAND:  Prophesy of Pendor 3.205" Then Return 24
                If _modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 24
                ' Besides the Warband entries, the WF&S and M&B native selections are also
                ' recognised and get the same 24, so this value does not vary by game family.
                If _modType = "WF&S:  Native 1.138 - 1.139  (default)" Then Return 24
                If _modType = "M&B:  Native 1.011  (default)" Then Return 24
                ' Fallback for any unrecognised selection, including a mod added elsewhere but not
                ' to this property; callers get 0 rather than an error, so a missing entry shows
                ' up only as a zero value.
                Return 0
            End Get
        End Property
        ''' <summary>
        ''' Uses the same lookup as Round4RewardField but answers 16 for every recognised mod; with
        ''' "WARBAND:  Native 1.134" selected the second test matches and returns 16, while
        ''' Round4RewardField under the same selection gives 24.
        ''' </summary>
        ReadOnly Property Round4RewardDisplayAfterWinField() As Integer
            Get
                Dim _modType = frmMain.modType
                If _modType = "WARBAND:  Native 1.143  (default)" Then Return 16
                If _modType = "WARBAND:  Native 1.134" Then Return 16
                If _modType = "WARBAND:  1257 AD 0.95pre10" Then Return 16
                If _modType = "WARBAND:  Brytenwalda 1.332" Then Return 16
                If _modType = "WARBAND:  Custom Commander 1.326" Then Return 16
                If _modType = "WARBAND:  Diplomacy 3.3.2" Then Return 16
                If _modType = "WARBAND:  Floris Mod Pack 2.30" Then Return 16
                If _modType = "WARBAND:  Floris Mod Pack 2.40" Then Return 16
                If _modType = "WARBAND:  Prophesy of Pendor 3.204" Then Return 16
                If _modType = "WARBAND:  Prophesy of Pendor 3.205" Then Return 16
                If _modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 16
                If _modType = "WF&S:  Native 1.138 - 1.139  (default)" Then Return 16
                If _modType = "M&B:  Native 1.011  (default)" Then Return 16
                ' Same 0 fallback as the other properties; keep this mod list in step with theirs.
                Return 0
            End Get
        End Property
        ''' <summary>
        ''' Returns 36 for all thirteen recognised mods, the largest of the Round4 values here; the
        ''' Intro and Intro2 variants are separate properties even though both give 36, so either
        ''' can be changed for one mod without affecting the other.
        ''' </summary>
        ReadOnly Property Round4RewardDisplayIntroField() As Integer
            Get
                Dim _modType = frmMain.modType
                If _modType = "WARBAND:  Native 1.143  (default)" Then Return 36
                If _modType = "WARBAND:  Native 1.134" Then Return 36
                If _modType = "WARBAND:  1257 AD 0.95pre10" Then Return 36
                If _modType = "WARBAND:  Brytenwalda 1.332" Then Return 36
                If _modType = "WARBAND:  Custom Commander 1.326" Then Return 36
                If _modType = "WARBAND:  Diplomacy 3.3.2" Then Return 36
                If _modType = "WARBAND:  Floris Mod Pack 2.30" Then Return 36
                If _modType = "WARBAND:  Floris Mod Pack 2.40" Then Return 36
                If _modType = "WARBAND:  Prophesy of Pendor 3.204" Then Return 36
                If _modType = "WARBAND:  Prophesy of Pendor 3.205" Then Return 36
                If _modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 36
                If _modType = "WF&S:  Native 1.138 - 1.139  (default)" Then Return 36
                If _modType = "M&B:  Native 1.011  (default)" Then Return 36
                Return 0
            End Get
        End Property
        ''' <summary>
        ''' Has the same mod list and the same result (36) as Round4RewardDisplayIntroField; nothing
        ''' links the two properties, so an edit to one does not carry over to the other.
        ''' </summary>
        ReadOnly Property Round4RewardDisplayIntro2Field() As Integer
            Get
                Dim _modType = frmMain.modType
                If _modType = "WARBAND:  Native 1.143  (default)" Then Return 36
                If _modType = "WARBAND:  Native 1.134" Then Return 36
                If _modType = "WARBAND:  1257 AD 0.95pre10" Then Return 36
                If _modType = "WARBAND:  Brytenwalda 1.332" Then Return 36
                If _modType = "WARBAND:  Custom Commander 1.326" Then Return 36
                If _modType = "WARBAND:  Diplomacy 3.3.2" Then Return 36
                If _modType = "WARBAND:  Floris Mod Pack 2.30" Then Return 36
                If _modType = "WARBAND:  Floris Mod Pack 2.40" Then Return 36
                If _modType = "WARBAND:  Prophesy of Pendor 3.204" Then Return 36
                If _modType = "WARBAND:  Prophesy of Pendor 3.205" Then Return 36
                If _modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 36
                If _modType = "WF&S:  Native 1.138 - 1.139  (default)" Then Return 36
                If _modType = "M&B:  Native 1.011  (default)" Then Return 36
                Return 0
            End Get
        End Property
        ''' <summary>
        ''' Returns 12 for every recognised mod and 0 otherwise; as with its neighbours, the result
        ''' depends only on frmMain.modType, read fresh on each call.
        ''' </summary>
        ReadOnly Property Round4ToDefeatField() As Integer
            Get
                Dim _modType = frmMain.modType
                If _modType = "WARBAND:  Native 1.143  (default)" Then Return 12
                If _modType = "WARBAND:  Native 1.134" Then Return 12
                If _modType = "WARBAND:  1257 AD 0.95pre10" Then Return 12
                If _modType = "WARBAND:  Brytenwalda 1.332" Then Return 12
                If _modType = "WARBAND:  Custom Commander 1.326" Then Return 12
                If _modType = "WARBAND:  Diplomacy 3.3.2" Then Return 12
                If _modType = "WARBAND:  Floris Mod Pack 2.30" Then Return 12
                If _modType = "WARBAND:  Floris Mod Pack 2.40" Then Return 12
                If _modType = "WARBAND:  Prophesy of Pendor 3.204" Then Return 12
                If _modType = "WARBAND:  Prophesy of Pendor 3.205" Then Return 12
                If _modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 12
                If _modType = "WF&S:  Native 1.138 - 1.139  (default)" Then Return 12
                If _modType = "M&B:  Native 1.011  (default)" Then Return 12
                Return 0
            End Get
        End Property
        ''' <summary>
        ''' Returns 32 for the recognised mods; like the reward Intro pair, this property and
        ''' Round4ToDefeatIntro2Field share a value but keep independent lists.
        ''' </summary>
        ReadOnly Property Round4ToDefeatIntroField() As Integer
            Get
                Dim _modType = frmMain.modType
                If _modType = "WARBAND:  Native 1.143  (default)" Then Return 32
                If _modType = "WARBAND:  Native 1.134" Then Return 32
                If _modType = "WARBAND:  1257 AD 0.95pre10" Then Return 32
                If _modType = "WARBAND:  Brytenwalda 1.332" Then Return 32
                If _modType = "WARBAND:  Custom Commander 1.326" Then Return 32
                If _modType = "WARBAND:  Diplomacy 3.3.2" Then Return 32
                If _modType = "WARBAND:  Floris Mod Pack 2.30" Then Return 32
                If _modType = "WARBAND:  Floris Mod Pack 2.40" Then Return 32
                If _modType = "WARBAND:  Prophesy of Pendor 3.204" Then Return 32
                If _modType = "WARBAND:  Prophesy of Pendor 3.205" Then Return 32
                If _modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 32
                If _modType = "WF&S:  Native 1.138 - 1.139  (default)" Then Return 32
                If _modType = "M&B:  Native 1.011  (default)" Then Return 32
                Return 0
            End Get
        End Property
        ''' <summary>
        ''' Second ToDefeat intro value, also 32 for all thirteen mods; under "M&amp;B:  Native
        ''' 1.011  (default)" the last test matches and returns 32, and any string not listed
        ''' returns 0.
        ''' </summary>
        ReadOnly Property Round4ToDefeatIntro2Field() As Integer
            Get
                Dim _modType = frmMain.modType
                If _modType = "WARBAND:  Native 1.143  (default)" Then Return 32
                If _modType = "WARBAND:  Native 1.134" Then Return 32
                If _modType = "WARBAND:  1257 AD 0.95pre10" Then Return 32
                If _modType = "WARBAND:  Brytenwalda 1.332" Then Return 32
                If _modType = "WARBAND:  Custom Commander 1.326" Then Return 32
                If _modType = "WARBAND:  Diplomacy 3.3.2" Then Return 32
                If _modType = "WARBAND:  Floris Mod Pack 2.30" Then Return 32
                If _modType = "WARBAND:  Floris Mod Pack 2.40" Then Return 32
                If _modType = "WARBAND:  Prophesy of Pendor 3.204" Then Return 32
                If _modType = "WARBAND:  Prophesy of Pendor 3.205" Then Return 32
                If _modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 32
                If _modType = "WF&S:  Native 1.138 - 1.139  (default)" Then Return 32
                If _modType = "M&B:  Native 1.011  (default)" Then Return 32
                Return 0
            End Get
        End Property
        '------------------------------------------------------------------------------------------------------------------------------------------------------------
        ReadOnly Property Round5RewardField() As Integer
            Get
                ' Starts the Round5 group, which checks the same thirteen selections; every
                ' recognised mod yields 16 here, against 24 from Round4RewardField, so a mod's
                ' Round4 and Round5 numbers are kept separately and can differ.
                Dim _modType = frmMain.modType
                If _modType = "WARBAND:  Native 1.143  (default)" Then Return 16
                If _modType = "WARBAND:  Native 1.134" Then Return 16
                If _modType = "WARBAND:  1257 AD 0.95pre10" Then Return 16
                If _modType = "WARBAND:  Brytenwalda 1.332" Then Return 16
                If _modType = "WARBAND:  Custom Commander 1.326" Then Return 16
                If _modType = "WARBAND:  Diplomacy 3.3.2" Then Return 16
                If _modType = "WARBAND:  Floris Mod Pack 2.30" Then Return 16
                If _modType = "WARBAND:  Floris Mod Pack 2.40" Then Return 16
                If _modType = "WARBAND:  Prophesy of Pendor 3.204" Then Return 16
                If _modType = "WARBAND:  Prophesy of Pendor 3.205" Then Return 16
                If _modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 16
                If _modType = "WF&S:  Native 1.138 - 1.139  (default)" Then Return 16
                If _modType = "M&B:  Native 1.011  (default)" Then Return 16
                Return 0
            End Get
        End Property
        ''' <summary>
        ''' Returns 8 for every recognised mod; with "WARBAND:  Floris Mod Pack 2.40" the eighth
        ''' test matches and the result is 8, while Round4RewardDisplayAfterWinField gives 16 for
        ''' the same selection.
        ''' </summary>
        ReadOnly Property Round5RewardDisplayAfterWinField() As Integer
            Get
                Dim _modType = frmMain.modType
                If _modType = "WARBAND:  Native 1.143  (default)" Then Return 8
                If _modType = "WARBAND:  Native 1.134" Then Return 8
                If _modType = "WARBAND:  1257 AD 0.95pre10" Then Return 8
                If _modType = "WARBAND:  Brytenwalda 1.332" Then Return 8
                If _modType = "WARBAND:  Custom Commander 1.326" Then Return 8
                If _modType = "WARBAND:  Diplomacy 3.3.2" Then Return 8
                If _modType = "WARBAND:  Floris Mod Pack 2.30" Then Return 8
                If _modType = "WARBAND:  Floris Mod Pack 2.40" Then Return 8
                If _modType = "WARBAND:  Prophesy of Pendor 3.204" Then Return 8
                If _modType = "WARBAND:  Prophesy of Pendor 3.205" Then Return 8
                If _modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 8
                If _modType = "WF&S:  Native 1.138 - 1.139  (default)" Then Return 8
                If _modType = "M&B:  Native 1.011  (default)" Then Return 8
                Return 0
            End Get
        End Property
        ''' <summary>
        ''' Returns 40 for every recognised mod, compared with 36 from Round4RewardDisplayIntroField
        ''' under the same selection.
        ''' </summary>
        ReadOnly Property Round5RewardDisplayIntroField() As Integer
            Get
                Dim _modType = frmMain.modType
                If _modType = "WARBAND:  Native 1.143  (default)" Then Return 40
                If _modType = "WARBAND:  Native 1.134" Then Return 40
                If _modType = "WARBAND:  1257 AD 0.95pre10" Then Return 40
                If _modType = "WARBAND:  Brytenwalda 1.332" Then Return 40
                If _modType = "WARBAND:  Custom Commander 1.326" Then Return 40
                If _modType = "WARBAND:  Diplomacy 3.3.2" Then Return 40
                If _modType = "WARBAND:  Floris Mod Pack 2.30" Then Return 40
                If _modType = "WARBAND:  Floris Mod Pack 2.40" Then Return 40
                If _modType = "WARBAND:  Prophesy of Pendor 3.204" Then Return 40
                If _modType = "WARBAND:  Prophesy of Pendor 3.205" Then Return 40
                If _modType = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" Then Return 40
                If _modType = "WF&S:  Native 1.138 - 1.139  (default)" Then Return 40
                If _modType = "M&B:  Native 1.011  (default)" Then Return 40
                ' Unrecognised selections fall back to 0 here too, so a mod missing from this list
                ' alone gets 0 for this value while the other properties still return their
                ' numbers.
                Return 0
            End Get
        End Property
        '------------------------------------------------------------------------------------------------------------------------------------------------------------
    End Structure
    '------------------------------------------------------------------------------------------------------------------------------------------------------------
    '------------------------------------------------------------------------------------------------------------------------------------------------------------
End Class
End Namespace

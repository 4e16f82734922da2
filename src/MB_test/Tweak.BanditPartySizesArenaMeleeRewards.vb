' Provides per-mod integer constants for bandit party settings and for the first arena melee
' reward, plus string slots for the arena round texts. Each read-only property runs a Select Case
' over frmMain.modType every time it is read, so the value always follows whatever mod label is
' current at that moment and nothing is cached. A label that matches none of the listed cases goes
' through an empty Case Else and yields 0, because the Integer local starts at its default. A mod
' that is recognised but lacks a party type returns -1 instead, so callers can tell an unknown mod
' (0) from a missing party (-1).
Imports System.Xml, System.IO
Imports System.ComponentModel

Namespace MB_test
Partial Public Class Tweak

    '///////////////////////////////////////////////////////////////////////////////////////
    '/////   FORMAT OF DATA IN M&B XML FILES AND INTERNAL REPRESENTATION USING STRUCTS /////
    '/////////////////////////////////////////////////////////////////////////////////////
    '/////// Basic layout of the structures ///////

    Partial Public Structure _BanditPartySizes
        ''' <summary>
        ''' Looters value for the current mod. Most Warband mods share 247, while Brytenwalda,
        ''' Custom Commander and both Floris releases have their own numbers. For example, modType
        ''' "WARBAND:  Floris Mod Pack 2.40" gives 320 and "M&amp;B:  Native 1.011  (default)" gives
        ''' 110.
        ''' </summary>
        Public ReadOnly Property LootersPartiesField() As Integer
            Get
                ' This is left at 0 unless a Case assigns it, and that 0 is exactly what an
                ' unrecognised mod label returns.
                Dim result As Integer
                ' Each label is compared with the whole string, including the double spaces after
                ' the colon and before "(default)". A label spelled with single spaces would miss
                ' every case and return 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : result = 247
                    Case "WARBAND:  Native 1.134" : result = 247
                    Case "WARBAND:  1257 AD 0.95pre10" : result = 247
                    Case "WARBAND:  Brytenwalda 1.332" : result = 302
                    Case "WARBAND:  Custom Commander 1.326" : result = 301
                    Case "WARBAND:  Diplomacy 3.3.2" : result = 247
                    Case "WARBAND:  Floris Mod Pack 2.30" : result = 301
                    Case "WARBAND:  Floris Mod Pack 2.40" : result = 320
                    Case "WARBAND:  Prophesy of Pendor 3.204" : result = 247
                    Case "WARBAND:  Prophesy of Pendor 3.205" : result = 247
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : result = 247
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : result = 247
                    Case "M&B:  Native 1.011  (default)" : result = 110
                    ' This is intentionally empty, so any other mod falls through with the default
                    ' 0 rather than raising an error.
                    Case Else
                End Select
                Return result
            End Get
        End Property
        ''' <summary>
        ''' Steppe bandits value, chosen by the same label table as the looters property. For
        ''' example, Brytenwalda gives 185, Floris 2.40 gives 239 and the older M&amp;B Native gives
        ''' 86.
        ''' </summary>
        Public ReadOnly Property SteppeBanditsPartiesField() As Integer
            Get
                Dim result As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : result = 166
                    Case "WARBAND:  Native 1.134" : result = 166
                    Case "WARBAND:  1257 AD 0.95pre10" : result = 166
                    Case "WARBAND:  Brytenwalda 1.332" : result = 185
                    Case "WARBAND:  Custom Commander 1.326" : result = 193
                    Case "WARBAND:  Diplomacy 3.3.2" : result = 166
                    Case "WARBAND:  Floris Mod Pack 2.30" : result = 193
                    Case "WARBAND:  Floris Mod Pack 2.40" : result = 239
                    Case "WARBAND:  Prophesy of Pendor 3.204" : result = 166
                    Case "WARBAND:  Prophesy of Pendor 3.205" : result = 166
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : result = 166
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : result = 166
                    Case "M&B:  Native 1.011  (default)" : result = 86
                    Case Else
                End Select
                Return result
            End Get
        End Property
        ''' <summary>
        ''' Forest bandits value. Custom Commander and Floris 2.30 share 121, while Floris 2.40
        ''' jumps to 185. The M&amp;B Native label gives 38.
        ''' </summary>
        Public ReadOnly Property ForestBanditsPartiesField() As Integer
            Get
                Dim result As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : result = 112
                    Case "WARBAND:  Native 1.134" : result = 112
                    Case "WARBAND:  1257 AD 0.95pre10" : result = 112
                    Case "WARBAND:  Brytenwalda 1.332" : result = 131
                    Case "WARBAND:  Custom Commander 1.326" : result = 121
                    Case "WARBAND:  Diplomacy 3.3.2" : result = 112
                    Case "WARBAND:  Floris Mod Pack 2.30" : result = 121
                    Case "WARBAND:  Floris Mod Pack 2.40" : result = 185
                    Case "WARBAND:  Prophesy of Pendor 3.204" : result = 112
                    Case "WARBAND:  Prophesy of Pendor 3.205" : result = 112
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : result = 112
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : result = 112
                    Case "M&B:  Native 1.011  (default)" : result = 38
                    Case Else
                End Select
                Return result
            End Get
        End Property
        ''' <summary>
        ''' Mountain bandits value. Here Custom Commander and both Floris releases keep the Native
        ''' 85, so only Brytenwalda (95) and M&amp;B Native (14) differ from it.
        ''' </summary>
        Public ReadOnly Property MountainBanditsPartiesField() As Integer
            Get
                Dim result As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : result = 85
                    Case "WARBAND:  Native 1.134" : result = 85
                    Case "WARBAND:  1257 AD 0.95pre10" : result = 85
                    Case "WARBAND:  Brytenwalda 1.332" : result = 95
                    Case "WARBAND:  Custom Commander 1.326" : result = 85
                    Case "WARBAND:  Diplomacy 3.3.2" : result = 85
                    Case "WARBAND:  Floris Mod Pack 2.30" : result = 85
                    Case "WARBAND:  Floris Mod Pack 2.40" : result = 85
                    Case "WARBAND:  Prophesy of Pendor 3.204" : result = 85
                    Case "WARBAND:  Prophesy of Pendor 3.205" : result = 85
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : result = 85
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : result = 85
                    Case "M&B:  Native 1.011  (default)" : result = 14
                    Case Else
                End Select
                Return result
            End Get
        End Property
        ''' <summary>
        ''' Sea raiders value. Custom Commander and Floris 2.30 give 157, Floris 2.40 gives 212 and
        ''' Brytenwalda gives 158, while every other Warband label keeps 139.
        ''' </summary>
        Public ReadOnly Property SeaRaidersPartiesField() As Integer
            Get
                Dim result As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : result = 139
                    Case "WARBAND:  Native 1.134" : result = 139
                    Case "WARBAND:  1257 AD 0.95pre10" : result = 139
                    Case "WARBAND:  Brytenwalda 1.332" : result = 158
                    Case "WARBAND:  Custom Commander 1.326" : result = 157
                    Case "WARBAND:  Diplomacy 3.3.2" : result = 139
                    Case "WARBAND:  Floris Mod Pack 2.30" : result = 157
                    Case "WARBAND:  Floris Mod Pack 2.40" : result = 212
                    Case "WARBAND:  Prophesy of Pendor 3.204" : result = 139
                    Case "WARBAND:  Prophesy of Pendor 3.205" : result = 139
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : result = 139
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : result = 139
                    Case "M&B:  Native 1.011  (default)" : result = 62
                    Case Else
                End Select
                Return result
            End Get
        End Property
        ''' <summary>
        ''' Desert bandits value. Along with the tundra property, it is one of the two getters here
        ''' that can return -1, so callers that use the result as a count or position must check for
        ''' negatives before using it.
        ''' </summary>
        Public ReadOnly Property DesertBanditsPartiesField() As Integer
            Get
                Dim result As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : result = 220
                    Case "WARBAND:  Native 1.134" : result = 220
                    Case "WARBAND:  1257 AD 0.95pre10" : result = 220
                    Case "WARBAND:  Brytenwalda 1.332" : result = 248
                    Case "WARBAND:  Custom Commander 1.326" : result = 265
                    Case "WARBAND:  Diplomacy 3.3.2" : result = 220
                    Case "WARBAND:  Floris Mod Pack 2.30" : result = 265
                    Case "WARBAND:  Floris Mod Pack 2.40" : result = 293
                    Case "WARBAND:  Prophesy of Pendor 3.204" : result = 220
                    Case "WARBAND:  Prophesy of Pendor 3.205" : result = 220
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : result = 220
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : result = 220
                    ' The -1 is kept apart from the 0 of Case Else, so a known mod without this
                    ' party type is not confused with an unrecognised mod label.
                    Case "M&B:  Native 1.011  (default)" : result = -1 ' (desert bandits do not exist)
                    Case Else
                End Select
                Return result
            End Get
        End Property
        ''' <summary>
        ''' Tundra bandits value. Brytenwalda gives 275, Custom Commander and Floris 2.30 give 229,
        ''' and Floris 2.40 gives 266. The M&amp;B Native label gets the same -1 marker as the
        ''' desert property.
        ''' </summary>
        Public ReadOnly Property TundraBanditsPartiesField() As Integer
            Get
                Dim result As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : result = 193
                    Case "WARBAND:  Native 1.134" : result = 193
                    Case "WARBAND:  1257 AD 0.95pre10" : result = 193
                    Case "WARBAND:  Brytenwalda 1.332" : result = 275
                    Case "WARBAND:  Custom Commander 1.326" : result = 229
                    Case "WARBAND:  Diplomacy 3.3.2" : result = 193
                    Case "WARBAND:  Floris Mod Pack 2.30" : result = 229
                    Case "WARBAND:  Floris Mod Pack 2.40" : result = 266
                    Case "WARBAND:  Prophesy of Pendor 3.204" : result = 193
                    Case "WARBAND:  Prophesy of Pendor 3.205" : result = 193
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : result = 193
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : result = 193
                    Case "M&B:  Native 1.011  (default)" : result = -1 ' (tundra bandits do not exist)
                    Case Else
                End Select
                Return result
            End Get
        End Property
        ''' <summary>
        ''' Every listed label returns 1, so in practice this getter only yields something other
        ''' than 1 when modType is unrecognised and it falls through to 0. It is kept as a full
        ''' table so it has the same shape as the other properties.
        ''' </summary>
        Public ReadOnly Property SpawnTimeField() As Integer
            Get
                Dim result As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : result = 1
                    Case "WARBAND:  Native 1.134" : result = 1
                    Case "WARBAND:  1257 AD 0.95pre10" : result = 1
                    Case "WARBAND:  Brytenwalda 1.332" : result = 1
                    Case "WARBAND:  Custom Commander 1.326" : result = 1
                    Case "WARBAND:  Diplomacy 3.3.2" : result = 1
                    Case "WARBAND:  Floris Mod Pack 2.30" : result = 1
                    Case "WARBAND:  Floris Mod Pack 2.40" : result = 1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : result = 1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : result = 1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : result = 1
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : result = 1
                    Case "M&B:  Native 1.011  (default)" : result = 1
                    Case Else
                End Select
                Return result
            End Get
        End Property
    End Structure

    Partial Public Structure _ArenaMeleeRewards
        ''' <summary>
        ''' The round text fields follow a fixed pattern. Rounds 1 to 4 each have seven strings
        ''' (reward, after-win display, two intro displays, to-defeat and its two intros). Round 5
        ''' has only the four reward strings and no to-defeat strings. As structure fields they
        ''' start as Nothing until assigned.
        ''' </summary>
        Public Round1Reward As String
        Public Round1RewardDisplayAfterWin As String
        Public Round1RewardDisplayIntro As String
        Public Round1RewardDisplayIntro2 As String
        ''' <summary>
        ''' Round 1's opponent text and its two intro variants are held here, next to the reward
        ''' strings above.
        ''' </summary>
        Public Round1ToDefeat As String
        Public Round1ToDefeatIntro As String
        Public Round1ToDefeatIntro2 As String
        Public Round2Reward As String
        Public Round2RewardDisplayAfterWin As String
        Public Round2RewardDisplayIntro As String
        Public Round2RewardDisplayIntro2 As String
        Public Round2ToDefeat As String
        Public Round2ToDefeatIntro As String
        Public Round2ToDefeatIntro2 As String
        Public Round3Reward As String
        Public Round3RewardDisplayAfterWin As String
        Public Round3RewardDisplayIntro As String
        Public Round3RewardDisplayIntro2 As String
        Public Round3ToDefeat As String
        Public Round3ToDefeatIntro As String
        Public Round3ToDefeatIntro2 As String
        ''' <summary>
        ''' Round 4 is the last round whose to-defeat strings exist, so any code that walks the
        ''' rounds must stop reading to-defeat data after this block.
        ''' </summary>
        Public Round4Reward As String
        Public Round4RewardDisplayAfterWin As String
        Public Round4RewardDisplayIntro As String
        Public Round4RewardDisplayIntro2 As String
        Public Round4ToDefeat As String
        Public Round4ToDefeatIntro As String
        Public Round4ToDefeatIntro2 As String
        ''' <summary>
        ''' Round 5 carries only reward strings, so there is no Round5ToDefeat to read or write.
        ''' </summary>
        Public Round5Reward As String
        Public Round5RewardDisplayAfterWin As String
        Public Round5RewardDisplayIntro As String
        Public Round5RewardDisplayIntro2 As String
        ''' <summary>
        ''' This is the only numeric property for the arena rewards; no other round has one. Every
        ''' listed mod returns 28 and an unrecognised label returns 0, just like the bandit getters.
        ''' </summary>
        Public ReadOnly Property Round1RewardField As Integer
            Get
                Dim result As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : result = 28
                    Case "WARBAND:  Native 1.134" : result = 28
                    Case "WARBAND:  1257 AD 0.95pre10" : result = 28
                    Case "WARBAND:  Brytenwalda 1.332" : result = 28
                    Case "WARBAND:  Custom Commander 1.326" : result = 28
                    Case "WARBAND:  Diplomacy 3.3.2" : result = 28
                    Case "WARBAND:  Floris Mod Pack 2.30" : result = 28
                    Case "WARBAND:  Floris Mod Pack 2.40" : result = 28
                    Case "WARBAND:  Prophesy of Pendor 3.204" : result = 28
                    Case "WARBAND:  Prophesy of Pendor 3.205" : result = 28
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : result = 28
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : result = 28
                    Case "M&B:  Native 1.011  (default)" : result = 28
                    Case Else
                End Select
                ' Because _ArenaMeleeRewards is a structure, assigning it copies all of these
                ' string fields. The computed property, however, is read fresh from
                ' frmMain.modType on each access.
                Return result
            End Get
        End Property
    End Structure

End Class
End Namespace

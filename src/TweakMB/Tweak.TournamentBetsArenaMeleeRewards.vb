' Maps the mod label currently held in frmMain.modType to fixed integers for tournament bet
' entries and arena melee reward entries, and holds string values for the arena reward entries.
' Each read-only property runs its own Select Case on the label every time it is read, so a change
' to modType changes later results without any reset or recompute step. Within a given property
' every listed label yields the same number, so the result is effectively one constant for known
' labels and 0 for any other label. The String fields in _ArenaMeleeRewards carry no logic; the
' Round1 ones sit next to the property that gives their matching integer.
Namespace TweakMB
Partial Public Class Tweak
#Region "Structures"

#Region "StringTypes16"

    Partial Structure _TournamentBets
        ''' <summary>
        ''' Returns 90 for each of the seventeen listed labels. For example, with modType set to
        ''' "WF&amp;S:  Native 1.138 - 1.139" the matching Case sets TempValue to 90 and that is
        ''' returned, while an unlisted label returns 0.
        ''' </summary>
        ReadOnly Property Bet5AmountField As Integer
            Get
                ' TempValue is not assigned before the Select, so it holds Integer's default of 0,
                ' and that 0 is what comes back when no Case matches.
                Dim TempValue As Integer
                ' Labels are compared as whole strings, so the doubled spaces after the colon and
                ' before "(default)" must match exactly, and a label typed with single spaces
                ' falls through to 0. A Nothing modType compares like an empty string in VB and
                ' also falls through.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : TempValue = 90
                    Case "WARBAND:  Native 1.134" : TempValue = 90
                    Case "WARBAND:  1257 AD 0.95pre10" : TempValue = 90
                    Case "WARBAND:  Brytenwalda 1.332" : TempValue = 90
                    Case "WARBAND:  Brytenwalda 1.335" : TempValue = 90
                    Case "WARBAND:  Brytenwalda 1.36" : TempValue = 90
                    Case "WARBAND:  Custom Commander 1.326" : TempValue = 90
                    Case "WARBAND:  Diplomacy 3.3.2" : TempValue = 90
                    Case "WARBAND:  Floris Mod Pack 2.30" : TempValue = 90
                    Case "WARBAND:  Floris Mod Pack 2.40" : TempValue = 90
                    Case "WARBAND:  Prophesy of Pendor 3.204" : TempValue = 90
                    Case "WARBAND:  Prophesy of Pendor 3.205" : TempValue = 90
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : TempValue = 90
                    Case "WARBAND:  Prophesy of Pendor 3.41" : TempValue = 90
                    Case "WF&S:  Native 1.143  (default)" : TempValue = 90
                    Case "WF&S:  Native 1.138 - 1.139" : TempValue = 90
                    ' This label uses a different prefix from the others but still gets the same
                    ' 90. Any new label needs its own Case here and in every sibling property, or
                    ' it reads as 0 in the ones it was left out of.
                    Case "M&B:  Native 1.011  (default)" : TempValue = 90
                End Select
                ' There is no Case Else, so a caller cannot tell an unknown label from a genuine 0
                ' by this value alone.
                Return TempValue
            End Get
        End Property
        ''' <summary>
        ''' Returns 91 for all seventeen labels, one more than Bet5AmountField. Anything that relies
        ''' on that gap needs both properties changed together when a label's numbers change.
        ''' </summary>
        ReadOnly Property Bet5DisplayField As Integer
            Get
                Dim TempValue As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : TempValue = 91
                    Case "WARBAND:  Native 1.134" : TempValue = 91
                    Case "WARBAND:  1257 AD 0.95pre10" : TempValue = 91
                    Case "WARBAND:  Brytenwalda 1.332" : TempValue = 91
                    Case "WARBAND:  Brytenwalda 1.335" : TempValue = 91
                    Case "WARBAND:  Brytenwalda 1.36" : TempValue = 91
                    Case "WARBAND:  Custom Commander 1.326" : TempValue = 91
                    Case "WARBAND:  Diplomacy 3.3.2" : TempValue = 91
                    Case "WARBAND:  Floris Mod Pack 2.30" : TempValue = 91
                    Case "WARBAND:  Floris Mod Pack 2.40" : TempValue = 91
                    Case "WARBAND:  Prophesy of Pendor 3.204" : TempValue = 91
                    Case "WARBAND:  Prophesy of Pendor 3.205" : TempValue = 91
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : TempValue = 91
                    Case "WARBAND:  Prophesy of Pendor 3.41" : TempValue = 91
                    Case "WF&S:  Native 1.143  (default)" : TempValue = 91
                    Case "WF&S:  Native 1.138 - 1.139" : TempValue = 91
                    Case "M&B:  Native 1.011  (default)" : TempValue = 91
                End Select
                Return TempValue
            End Get
        End Property
        ''' <summary>
        ''' Returns 96 for all seventeen labels and 0 otherwise, under the same exact-match rule as
        ''' the other properties.
        ''' </summary>
        ReadOnly Property Bet5MinimumNeededField As Integer
            Get
                Dim TempValue As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : TempValue = 96
                    Case "WARBAND:  Native 1.134" : TempValue = 96
                    Case "WARBAND:  1257 AD 0.95pre10" : TempValue = 96
                    Case "WARBAND:  Brytenwalda 1.332" : TempValue = 96
                    Case "WARBAND:  Brytenwalda 1.335" : TempValue = 96
                    Case "WARBAND:  Brytenwalda 1.36" : TempValue = 96
                    Case "WARBAND:  Custom Commander 1.326" : TempValue = 96
                    Case "WARBAND:  Diplomacy 3.3.2" : TempValue = 96
                    Case "WARBAND:  Floris Mod Pack 2.30" : TempValue = 96
                    Case "WARBAND:  Floris Mod Pack 2.40" : TempValue = 96
                    Case "WARBAND:  Prophesy of Pendor 3.204" : TempValue = 96
                    Case "WARBAND:  Prophesy of Pendor 3.205" : TempValue = 96
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : TempValue = 96
                    Case "WARBAND:  Prophesy of Pendor 3.41" : TempValue = 96
                    Case "WF&S:  Native 1.143  (default)" : TempValue = 96
                    Case "WF&S:  Native 1.138 - 1.139" : TempValue = 96
                    Case "M&B:  Native 1.011  (default)" : TempValue = 96
                End Select
                Return TempValue
            End Get
        End Property
    End Structure

    Partial Structure _ArenaMeleeRewards
        ''' <summary>
        ''' Holds the Round1 reward text. Its integer comes from Round1RewardField just below, which
        ''' never reads this string.
        ''' </summary>
        Dim Round1Reward As String
        ''' <summary>
        ''' Returns 28 for each listed label; for example, the "M&amp;B:  Native 1.011  (default)"
        ''' label gives 28, and any unlisted label gives 0.
        ''' </summary>
        ReadOnly Property Round1RewardField As Integer
            Get
                Dim TempValue As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : TempValue = 28
                    Case "WARBAND:  Native 1.134" : TempValue = 28
                    Case "WARBAND:  1257 AD 0.95pre10" : TempValue = 28
                    Case "WARBAND:  Brytenwalda 1.332" : TempValue = 28
                    Case "WARBAND:  Brytenwalda 1.335" : TempValue = 28
                    Case "WARBAND:  Brytenwalda 1.36" : TempValue = 28
                    Case "WARBAND:  Custom Commander 1.326" : TempValue = 28
                    Case "WARBAND:  Diplomacy 3.3.2" : TempValue = 28
                    Case "WARBAND:  Floris Mod Pack 2.30" : TempValue = 28
                    Case "WARBAND:  Floris Mod Pack 2.40" : TempValue = 28
                    Case "WARBAND:  Prophesy of Pendor 3.204" : TempValue = 28
                    Case "WARBAND:  Prophesy of Pendor 3.205" : TempValue = 28
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : TempValue = 28
                    Case "WARBAND:  Prophesy of Pendor 3.41" : TempValue = 28
                    Case "WF&S:  Native 1.143  (default)" : TempValue = 28
                    Case "WF&S:  Native 1.138 - 1.139" : TempValue = 28
                    Case "M&B:  Native 1.011  (default)" : TempValue = 28
                End Select
                Return TempValue
            End Get
        End Property
        Dim Round1RewardDisplayAfterWin As String
        ''' <summary>
        ''' Returns 20 for every listed label. It has its own Select Case, separate from the reward
        ''' property's 28, so each one must be edited on its own.
        ''' </summary>
        ReadOnly Property Round1RewardDisplayAfterWinField As Integer
            Get
                Dim TempValue As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : TempValue = 20
                    Case "WARBAND:  Native 1.134" : TempValue = 20
                    Case "WARBAND:  1257 AD 0.95pre10" : TempValue = 20
                    Case "WARBAND:  Brytenwalda 1.332" : TempValue = 20
                    Case "WARBAND:  Brytenwalda 1.335" : TempValue = 20
                    Case "WARBAND:  Brytenwalda 1.36" : TempValue = 20
                    Case "WARBAND:  Custom Commander 1.326" : TempValue = 20
                    Case "WARBAND:  Diplomacy 3.3.2" : TempValue = 20
                    Case "WARBAND:  Floris Mod Pack 2.30" : TempValue = 20
                    Case "WARBAND:  Floris Mod Pack 2.40" : TempValue = 20
                    Case "WARBAND:  Prophesy of Pendor 3.204" : TempValue = 20
                    Case "WARBAND:  Prophesy of Pendor 3.205" : TempValue = 20
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : TempValue = 20
                    Case "WARBAND:  Prophesy of Pendor 3.41" : TempValue = 20
                    Case "WF&S:  Native 1.143  (default)" : TempValue = 20
                    Case "WF&S:  Native 1.138 - 1.139" : TempValue = 20
                    Case "M&B:  Native 1.011  (default)" : TempValue = 20
                End Select
                Return TempValue
            End Get
        End Property
        Dim Round1RewardDisplayIntro As String
        ''' <summary>
        ''' Returns 12 for every listed label and 0 for any other.
        ''' </summary>
        ReadOnly Property Round1RewardDisplayIntroField As Integer
            Get
                Dim TempValue As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : TempValue = 12
                    Case "WARBAND:  Native 1.134" : TempValue = 12
                    Case "WARBAND:  1257 AD 0.95pre10" : TempValue = 12
                    Case "WARBAND:  Brytenwalda 1.332" : TempValue = 12
                    Case "WARBAND:  Brytenwalda 1.335" : TempValue = 12
                    Case "WARBAND:  Brytenwalda 1.36" : TempValue = 12
                    Case "WARBAND:  Custom Commander 1.326" : TempValue = 12
                    Case "WARBAND:  Diplomacy 3.3.2" : TempValue = 12
                    Case "WARBAND:  Floris Mod Pack 2.30" : TempValue = 12
                    Case "WARBAND:  Floris Mod Pack 2.40" : TempValue = 12
                    Case "WARBAND:  Prophesy of Pendor 3.204" : TempValue = 12
                    Case "WARBAND:  Prophesy of Pendor 3.205" : TempValue = 12
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : TempValue = 12
                    Case "WARBAND:  Prophesy of Pendor 3.41" : TempValue = 12
                    Case "WF&S:  Native 1.143  (default)" : TempValue = 12
                    Case "WF&S:  Native 1.138 - 1.139" : TempValue = 12
                    Case "M&B:  Native 1.011  (default)" : TempValue = 12
                End Select
                Return TempValue
            End Get
        End Property
        Dim Round1RewardDisplayIntro2 As String
        ''' <summary>
        ''' Also returns 12 for every listed label, the same as Round1RewardDisplayIntroField, so
        ''' both Intro strings map to one number for any known label.
        ''' </summary>
        ReadOnly Property Round1RewardDisplayIntro2Field As Integer
            Get
                Dim TempValue As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : TempValue = 12
                    Case "WARBAND:  Native 1.134" : TempValue = 12
                    Case "WARBAND:  1257 AD 0.95pre10" : TempValue = 12
                    Case "WARBAND:  Brytenwalda 1.332" : TempValue = 12
                    Case "WARBAND:  Brytenwalda 1.335" : TempValue = 12
                    Case "WARBAND:  Brytenwalda 1.36" : TempValue = 12
                    Case "WARBAND:  Custom Commander 1.326" : TempValue = 12
                    Case "WARBAND:  Diplomacy 3.3.2" : TempValue = 12
                    Case "WARBAND:  Floris Mod Pack 2.30" : TempValue = 12
                    Case "WARBAND:  Floris Mod Pack 2.40" : TempValue = 12
                    Case "WARBAND:  Prophesy of Pendor 3.204" : TempValue = 12
                    Case "WARBAND:  Prophesy of Pendor 3.205" : TempValue = 12
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : TempValue = 12
                    Case "WARBAND:  Prophesy of Pendor 3.41" : TempValue = 12
                    Case "WF&S:  Native 1.143  (default)" : TempValue = 12
                    Case "WF&S:  Native 1.138 - 1.139" : TempValue = 12
                    Case "M&B:  Native 1.011  (default)" : TempValue = 12
                End Select
                Return TempValue
            End Get
        End Property
        ''' <summary>
        ''' These strings, like all the Round2 to Round5 ones below, have no paired integer property
        ''' in this structure; they are plain storage that callers set and read.
        ''' </summary>
        Dim Round1ToDefeat As String
        Dim Round1ToDefeatIntro As String
        Dim Round1ToDefeatIntro2 As String
        Dim Round2Reward As String
        Dim Round2RewardDisplayAfterWin As String
        Dim Round2RewardDisplayIntro As String
        Dim Round2RewardDisplayIntro2 As String
        Dim Round2ToDefeat As String
        Dim Round2ToDefeatIntro As String
        Dim Round2ToDefeatIntro2 As String
        Dim Round3Reward As String
        Dim Round3RewardDisplayAfterWin As String
        Dim Round3RewardDisplayIntro As String
        Dim Round3RewardDisplayIntro2 As String
        Dim Round3ToDefeat As String
        Dim Round3ToDefeatIntro As String
        Dim Round3ToDefeatIntro2 As String
        Dim Round4Reward As String
        Dim Round4RewardDisplayAfterWin As String
        Dim Round4RewardDisplayIntro As String
        Dim Round4RewardDisplayIntro2 As String
        Dim Round4ToDefeat As String
        Dim Round4ToDefeatIntro As String
        Dim Round4ToDefeatIntro2 As String
        Dim Round5Reward As String
        Dim Round5RewardDisplayAfterWin As String
        Dim Round5RewardDisplayIntro As String
        Dim Round5RewardDisplayIntro2 As String
    End Structure

#End Region

#End Region

End Class
End Namespace

' Supplies fixed integers for a selected mod type, grouped under the arena melee rewards structure
' for rounds three and four. Each read-only property reads the shared frmMain.modType on every
' access and picks its value with a Select Case over the same seventeen mod-type strings. Nothing
' is cached here, so a changed selection takes effect on the next read. The properties keep no
' state of their own, and the only order the code needs is that modType be set before any of them
' is read. Within each property every listed mod returns the same number, so the per-mod lists
' mainly decide which mod strings are recognized.
Namespace TweakMB
Partial Public Class Tweak
	Partial Public Structure _ArenaMeleeRewards
		''' <summary>
		''' Returns 12 for every recognized mod type. When modType matches none of the cases, the
		''' Select ends without a Return, so the getter yields the Integer default of 0. A caller
		''' seeing 0 is therefore looking at a mod type that is not listed here.
		''' </summary>
		Public ReadOnly Property Round3ToDefeatField() As Integer
            Get
                ' Matching is on the whole string, so spacing counts. The labels carry two spaces
                ' after the colon, and the default entries also have two before "(default)". A
                ' label built with single spaces would miss every case and fall through to 0.
                Select Case frmMain.modType
                    ' Example: with modType set to this Native 1.143 label, this case returns 12
                    ' and the Select exits at once, so the later cases are never compared.
                    Case "WARBAND:  Native 1.143  (default)" : Return 12
                    Case "WARBAND:  Native 1.134" : Return 12
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 12
                    Case "WARBAND:  Brytenwalda 1.332" : Return 12
                    Case "WARBAND:  Brytenwalda 1.335" : Return 12
                    Case "WARBAND:  Brytenwalda 1.36" : Return 12
                    Case "WARBAND:  Custom Commander 1.326" : Return 12
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 12
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 12
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 12
                    Case "WF&S:  Native 1.143  (default)" : Return 12
                    Case "WF&S:  Native 1.138 - 1.139" : Return 12
                    ' This is the last recognized label. Supporting a new mod type means adding
                    ' its exact label here and in each of the other six properties, otherwise
                    ' those properties return 0 for it.
                    Case "M&B:  Native 1.011  (default)" : Return 12
                End Select
            End Get
        End Property
		''' <summary>
		''' Returns 24 for every recognized mod type, twice the value of Round3ToDefeatField. An
		''' unlisted mod type gets 0 here as well.
		''' </summary>
		Public ReadOnly Property Round3ToDefeatIntroField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 24
                    Case "WARBAND:  Native 1.134" : Return 24
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 24
                    Case "WARBAND:  Brytenwalda 1.332" : Return 24
                    Case "WARBAND:  Brytenwalda 1.335" : Return 24
                    Case "WARBAND:  Brytenwalda 1.36" : Return 24
                    Case "WARBAND:  Custom Commander 1.326" : Return 24
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 24
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 24
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 24
                    Case "WF&S:  Native 1.143  (default)" : Return 24
                    Case "WF&S:  Native 1.138 - 1.139" : Return 24
                    Case "M&B:  Native 1.011  (default)" : Return 24
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Has the same cases and the same result (24) as Round3ToDefeatIntroField. The two are
        ''' separate properties, so changing one mod's value here does not change the other.
        ''' </summary>
        Public ReadOnly Property Round3ToDefeatIntro2Field() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 24
                    Case "WARBAND:  Native 1.134" : Return 24
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 24
                    Case "WARBAND:  Brytenwalda 1.332" : Return 24
                    Case "WARBAND:  Brytenwalda 1.335" : Return 24
                    Case "WARBAND:  Brytenwalda 1.36" : Return 24
                    Case "WARBAND:  Custom Commander 1.326" : Return 24
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 24
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 24
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 24
                    Case "WF&S:  Native 1.143  (default)" : Return 24
                    Case "WF&S:  Native 1.138 - 1.139" : Return 24
                    Case "M&B:  Native 1.011  (default)" : Return 24
                End Select
            End Get
        End Property

		''' <summary>
		''' Returns 24 for every recognized mod type, the same number as the round-three intro
		''' properties but read independently, so editing either one leaves the other untouched.
		''' </summary>
		Public ReadOnly Property Round4RewardField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 24
                    Case "WARBAND:  Native 1.134" : Return 24
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 24
                    Case "WARBAND:  Brytenwalda 1.332" : Return 24
                    Case "WARBAND:  Brytenwalda 1.335" : Return 24
                    Case "WARBAND:  Brytenwalda 1.36" : Return 24
                    Case "WARBAND:  Custom Commander 1.326" : Return 24
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 24
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 24
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 24
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 24
                    Case "WF&S:  Native 1.143  (default)" : Return 24
                    Case "WF&S:  Native 1.138 - 1.139" : Return 24
                    Case "M&B:  Native 1.011  (default)" : Return 24
                End Select
            End Get
        End Property
		''' <summary>
		''' Returns 16 for each listed mod type and 0 otherwise. Like the rest, it reads modType
		''' afresh on each call, so a caller that keeps the result must read it again after the mod
		''' selection changes.
		''' </summary>
		Public ReadOnly Property Round4RewardDisplayAfterWinField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Brytenwalda 1.335" : Return 16
                    Case "WARBAND:  Brytenwalda 1.36" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 16
                    Case "WF&S:  Native 1.143  (default)" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139" : Return 16
                    Case "M&B:  Native 1.011  (default)" : Return 16
                End Select
            End Get
        End Property
		''' <summary>
		''' Returns 36 for each listed mod type, the largest value in this group, and 0 for an
		''' unlisted one.
		''' </summary>
		Public ReadOnly Property Round4RewardDisplayIntroField() As Integer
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
                    Case "M&B:  Native 1.011  (default)" : Return 36
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Mirrors Round4RewardDisplayIntroField case for case with 36. If the two should ever
        ''' differ for a mod, only that mod's line in one property needs changing.
        ''' </summary>
        Public ReadOnly Property Round4RewardDisplayIntro2Field() As Integer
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
                    ' As in every property here, no Case Else follows, so an unmatched label
                    ' returns 0 rather than raising an error.
                    Case "M&B:  Native 1.011  (default)" : Return 36
                End Select
            End Get
        End Property
    End Structure

End Class
End Namespace

' Maps the game and mod currently named in frmMain.modType to fixed integers, for the
' spouse-and-children rights settings and the siege settings of Tweak. Each read-only property
' runs a Select Case over the full mod text and returns the number listed for that mod. Case Else
' returns 0 for any text not listed. Nothing is cached, so every read checks frmMain.modType again
' and the results follow whichever mod is selected at that moment. The siege structure also holds
' public String fields, each declared next to the integer property whose name adds Field to it.
Namespace TweakMB
Partial Public Class Tweak

#Region "Rights of Spouses and Children"

    Partial Public Structure _RightToRule
        ''' <summary>
        ''' Returns 146 for most listed mods. It returns 150 for Brytenwalda 1.335 and 1.36 and for
        ''' all four Prophesy of Pendor entries. For example, with modType set to "WARBAND:
        ''' Brytenwalda 1.335" the getter returns 150, while "WARBAND:  Brytenwalda 1.332" gives
        ''' 146.
        ''' </summary>
        Public ReadOnly Property RecruitLordField() As Integer
            Get
                ' Each Case label must match the whole mod text, including the double space after
                ' the colon and before "(default)". Text that differs only in spacing falls
                ' through to Case Else and yields 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 146
                    Case "WARBAND:  Native 1.134" : Return 146
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 146
                    Case "WARBAND:  Brytenwalda 1.332" : Return 146
                    Case "WARBAND:  Brytenwalda 1.335" : Return 150
                    Case "WARBAND:  Brytenwalda 1.36" : Return 150
                    Case "WARBAND:  Custom Commander 1.326" : Return 146
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 146
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 146
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 146
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 150
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 150
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 150
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 150
                    Case "WF&S:  Native 1.143  (default)" : Return 146
                    Case "WF&S:  Native 1.138 - 1.139" : Return 146
                    ' This is the only entry in the file that returns -1. A caller can therefore
                    ' tell M&B Native 1.011 apart from an unlisted mod, which gets 0.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Values split by mod family: 685 for 1257 AD, 714 for the three Brytenwalda entries, and
        ''' 700 for every other WARBAND and WF&amp;S entry. For example, "WARBAND:  1257 AD
        ''' 0.95pre10" returns 685 and "WARBAND:  Diplomacy 3.3.2" returns 700.
        ''' </summary>
        Public ReadOnly Property ResolveDisputeAbortedField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 700
                    Case "WARBAND:  Native 1.134" : Return 700
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 685
                    Case "WARBAND:  Brytenwalda 1.332" : Return 714
                    Case "WARBAND:  Brytenwalda 1.335" : Return 714
                    Case "WARBAND:  Brytenwalda 1.36" : Return 714
                    Case "WARBAND:  Custom Commander 1.326" : Return 700
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 700
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 700
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 700
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 700
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 700
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 700
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 700
                    Case "WF&S:  Native 1.143  (default)" : Return 700
                    Case "WF&S:  Native 1.138 - 1.139" : Return 700
                    ' Here M&B Native 1.011 returns the same 0 as an unlisted mod, so this value
                    ' alone cannot separate the two cases.
                    Case "M&B:  Native 1.011  (default)" : Return 0
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Every listed WARBAND and WF&amp;S entry returns 199. Only M&amp;B Native 1.011 and
        ''' unlisted mods return 0.
        ''' </summary>
        Public ReadOnly Property GetMarriedField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 199
                    Case "WARBAND:  Native 1.134" : Return 199
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 199
                    Case "WARBAND:  Brytenwalda 1.332" : Return 199
                    Case "WARBAND:  Brytenwalda 1.335" : Return 199
                    Case "WARBAND:  Brytenwalda 1.36" : Return 199
                    Case "WARBAND:  Custom Commander 1.326" : Return 199
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 199
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 199
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 199
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 199
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 199
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 199
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 199
                    Case "WF&S:  Native 1.143  (default)" : Return 199
                    Case "WF&S:  Native 1.138 - 1.139" : Return 199
                    Case "M&B:  Native 1.011  (default)" : Return 0
                    Case Else : Return 0
                End Select
            End Get
        End Property
    End Structure

#End Region

#Region "Sieges"

    Partial Public Structure _Sieges
        ''' <summary>
        ''' String companion to LadderDividerField. This structure never assigns it, so it holds
        ''' Nothing until code outside the structure sets it.
        ''' </summary>
        Public LadderDivider As String
        ''' <summary>
        ''' Unlike the rights properties, this one returns 28 for every listed mod, M&amp;B Native
        ''' 1.011 included, so only an unlisted mod text gives 0. A new mod needs a Case here and in
        ''' each of the other six properties, or it quietly gets 0 from them.
        ''' </summary>
        Public ReadOnly Property LadderDividerField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 28
                    Case "WARBAND:  Native 1.134" : Return 28
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 28
                    Case "WARBAND:  Brytenwalda 1.332" : Return 28
                    Case "WARBAND:  Brytenwalda 1.335" : Return 28
                    Case "WARBAND:  Brytenwalda 1.36" : Return 28
                    Case "WARBAND:  Custom Commander 1.326" : Return 28
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 28
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 28
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 28
                    Case "WF&S:  Native 1.143  (default)" : Return 28
                    Case "WF&S:  Native 1.138 - 1.139" : Return 28
                    Case "M&B:  Native 1.011  (default)" : Return 28
                    ' Any mod text not matched above ends here and yields 0.
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' String companion to LadderDividerTextField, declared in the same way as LadderDivider.
        ''' </summary>
        Public LadderDividerText As String
        ''' <summary>
        ''' Returns 34 for every listed mod, which is 6 more than LadderDividerField returns for the
        ''' same mod. The same gap of 6 holds between SiegeTowerMultiplierTextField (30) and
        ''' SiegeTowerMultiplierField (24).
        ''' </summary>
        Public ReadOnly Property LadderDividerTextField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 34
                    Case "WARBAND:  Native 1.134" : Return 34
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 34
                    Case "WARBAND:  Brytenwalda 1.332" : Return 34
                    Case "WARBAND:  Brytenwalda 1.335" : Return 34
                    Case "WARBAND:  Brytenwalda 1.36" : Return 34
                    Case "WARBAND:  Custom Commander 1.326" : Return 34
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 34
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 34
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 34
                    Case "WF&S:  Native 1.143  (default)" : Return 34
                    Case "WF&S:  Native 1.138 - 1.139" : Return 34
                    Case "M&B:  Native 1.011  (default)" : Return 34
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' String companion to SiegeTowerMultiplierField. Like the other siege fields, it is
        ''' declared as String and not as a number.
        ''' </summary>
        Public SiegeTowerMultiplier As String
        ''' <summary>
        ''' Returns 24 for all seventeen listed mod texts and 0 for any other text, so it varies
        ''' only between listed and unlisted mods.
        ''' </summary>
        Public ReadOnly Property SiegeTowerMultiplierField() As Integer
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
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' String companion to SiegeTowerMultiplierTextField.
        ''' </summary>
        Public SiegeTowerMultiplierText As String
        ''' <summary>
        ''' Returns 30 for every listed mod and 0 for unlisted ones, with the same Case list as the
        ''' three siege properties above it.
        ''' </summary>
        Public ReadOnly Property SiegeTowerMultiplierTextField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 30
                    Case "WARBAND:  Native 1.134" : Return 30
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 30
                    Case "WARBAND:  Brytenwalda 1.332" : Return 30
                    Case "WARBAND:  Brytenwalda 1.335" : Return 30
                    Case "WARBAND:  Brytenwalda 1.36" : Return 30
                    Case "WARBAND:  Custom Commander 1.326" : Return 30
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 30
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 30
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 30
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 30
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 30
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 30
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 30
                    Case "WF&S:  Native 1.143  (default)" : Return 30
                    Case "WF&S:  Native 1.138 - 1.139" : Return 30
                    Case "M&B:  Native 1.011  (default)" : Return 30
                    Case Else : Return 0
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Unlike the other three String fields in this structure, this one is not followed by a
        ''' property named after it with Field added.
        ''' </summary>
        Public SiegeTowerSpeedMultiplier As String
    End Structure

#End Region

End Class
End Namespace

' Maps the selected mod, held as a display string in frmMain.modType, to fixed integers for a set
' of misc and right-to-rule settings, with one read-only property per setting. Each getter runs a
' Select Case over the same seventeen mod strings and returns the integer for the match. The
' properties share no state beyond that string, so they need no call order, and they always give
' the value for whichever mod is selected at the moment of the call. A string that matches no case
' falls off the end of the getter, which in Visual Basic returns the Integer default of 0.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _Misc

        ''' <summary>
        ''' The value depends only on the mod, so instances of the structure need no setup before
        ''' this is read. For example, "WARBAND:  1257 AD 0.95pre10" gives 55, while every other
        ''' listed mod gives 21.
        ''' </summary>
        Public ReadOnly Property MercenariesAvailableMaxField() As Integer
            Get
                ' Matching is by whole string, so each case must equal the stored text character
                ' for character, including the two spaces after the colon and the spacing before
                ' "(default)". Any difference drops through to the implicit 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 21
                    Case "WARBAND:  Native 1.134" : Return 21
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 55
                    Case "WARBAND:  Brytenwalda 1.332" : Return 21
                    Case "WARBAND:  Brytenwalda 1.335" : Return 21
                    Case "WARBAND:  Brytenwalda 1.36" : Return 21
                    Case "WARBAND:  Custom Commander 1.326" : Return 21
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 21
                    Case "WF&S:  Native 1.143  (default)" : Return 21
                    Case "WF&S:  Native 1.138 - 1.139" : Return 21
                    ' This is the last case, so any mod text not listed above, including an empty
                    ' string, leaves the Select without a Return and the property yields 0.
                    Case "M&B:  Native 1.011  (default)" : Return 21
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Unlike the other three misc properties, this one splits by game family. All WARBAND
        ''' entries give 20, while both WF&amp;S entries and M&amp;B give 32.
        ''' </summary>
        Public ReadOnly Property MercenaryContractLengthInitialField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 20
                    Case "WARBAND:  Native 1.134" : Return 20
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 20
                    Case "WARBAND:  Brytenwalda 1.332" : Return 20
                    Case "WARBAND:  Brytenwalda 1.335" : Return 20
                    Case "WARBAND:  Brytenwalda 1.36" : Return 20
                    Case "WARBAND:  Custom Commander 1.326" : Return 20
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 20
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 20
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 20
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 20
                    ' From here to the end of the list, the value switches from 20 to 32. To add a
                    ' new mod, place it in the group whose value it shares.
                    Case "WF&S:  Native 1.143  (default)" : Return 32
                    Case "WF&S:  Native 1.138 - 1.139" : Return 32
                    Case "M&B:  Native 1.011  (default)" : Return 32
                End Select
            End Get
        End Property

        ''' <summary>
        ''' All seventeen listed mods return the same 21 here. A mod missing from the list would
        ''' still silently get 0 instead of 21.
        ''' </summary>
        Public ReadOnly Property MercenaryContractLengthRenewField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 21
                    Case "WARBAND:  Native 1.134" : Return 21
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 21
                    Case "WARBAND:  Brytenwalda 1.332" : Return 21
                    Case "WARBAND:  Brytenwalda 1.335" : Return 21
                    Case "WARBAND:  Brytenwalda 1.36" : Return 21
                    Case "WARBAND:  Custom Commander 1.326" : Return 21
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 21
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 21
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 21
                    Case "WF&S:  Native 1.143  (default)" : Return 21
                    Case "WF&S:  Native 1.138 - 1.139" : Return 21
                    Case "M&B:  Native 1.011  (default)" : Return 21
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Values split between 73 and 76 by mod rather than by family. Floris 2.40 gives 76 while
        ''' Floris 2.30 gives 73, and all three Brytenwalda entries and 1257 AD give 76.
        ''' </summary>
        Public ReadOnly Property RunAwayTimerField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 73
                    Case "WARBAND:  Native 1.134" : Return 73
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 76
                    Case "WARBAND:  Brytenwalda 1.332" : Return 76
                    Case "WARBAND:  Brytenwalda 1.335" : Return 76
                    Case "WARBAND:  Brytenwalda 1.36" : Return 76
                    Case "WARBAND:  Custom Commander 1.326" : Return 73
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 73
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 73
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 76
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 73
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 73
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 73
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 73
                    Case "WF&S:  Native 1.143  (default)" : Return 73
                    Case "WF&S:  Native 1.138 - 1.139" : Return 73
                    ' M&B returns 0 here, the same value an unlisted mod gets, so a caller reading
                    ' 0 cannot tell which of the two cases it came from.
                    Case "M&B:  Native 1.011  (default)" : Return 0
                End Select
            End Get
        End Property

    End Structure

    Partial Public Structure _RightToRule
        ''' <summary>
        ''' These are public mutable fields on a Structure, so assigning the structure to another
        ''' variable copies their current references. Changing a field through one copy afterwards
        ''' does not change the other.
        ''' </summary>
        Public CompanionReturnsSpreadWord As String
        Public CompanionReturnsWithLetter As String
        Public MakePeace As String
        Public RecruitLord As String
        Public ResolveDisputeAborted As String
        Public GetMarried As String

        ''' <summary>
        ''' Every WARBAND and WF&amp;S entry gives 41. M&amp;B gives -1, which, unlike the 0
        ''' returned for an unlisted mod, marks a recognised mod with an explicit value.
        ''' </summary>
        Public ReadOnly Property CompanionReturnsSpreadWordField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 41
                    Case "WARBAND:  Native 1.134" : Return 41
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 41
                    Case "WARBAND:  Brytenwalda 1.332" : Return 41
                    Case "WARBAND:  Brytenwalda 1.335" : Return 41
                    Case "WARBAND:  Brytenwalda 1.36" : Return 41
                    Case "WARBAND:  Custom Commander 1.326" : Return 41
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 41
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 41
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 41
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 41
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 41
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 41
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 41
                    Case "WF&S:  Native 1.143  (default)" : Return 41
                    Case "WF&S:  Native 1.138 - 1.139" : Return 41
                    ' The -1 for M&B recurs in each right-to-rule property. Code that reads these
                    ' values must handle both -1 and 0, not just positive numbers.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This has the same layout as the property above. Every listed WARBAND and WF&amp;S mod
        ''' gives 70, M&amp;B gives -1, and unlisted text gives 0.
        ''' </summary>
        Public ReadOnly Property CompanionReturnsWithLetterField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 70
                    Case "WARBAND:  Native 1.134" : Return 70
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 70
                    Case "WARBAND:  Brytenwalda 1.332" : Return 70
                    Case "WARBAND:  Brytenwalda 1.335" : Return 70
                    Case "WARBAND:  Brytenwalda 1.36" : Return 70
                    Case "WARBAND:  Custom Commander 1.326" : Return 70
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 70
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 70
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 70
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 70
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 70
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 70
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 70
                    Case "WF&S:  Native 1.143  (default)" : Return 70
                    Case "WF&S:  Native 1.138 - 1.139" : Return 70
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every WARBAND and WF&amp;S entry shares 170, so in this mod list only the M&amp;B string
        ''' changes the result.
        ''' </summary>
        Public ReadOnly Property MakePeaceField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 170
                    Case "WARBAND:  Native 1.134" : Return 170
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 170
                    Case "WARBAND:  Brytenwalda 1.332" : Return 170
                    Case "WARBAND:  Brytenwalda 1.335" : Return 170
                    Case "WARBAND:  Brytenwalda 1.36" : Return 170
                    Case "WARBAND:  Custom Commander 1.326" : Return 170
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 170
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 170
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 170
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 170
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 170
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 170
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 170
                    Case "WF&S:  Native 1.143  (default)" : Return 170
                    Case "WF&S:  Native 1.138 - 1.139" : Return 170
                    ' As in the other right-to-rule getters, M&B is the final case and returns -1.
                    ' Any mod text that does not match exactly reaches End Get and yields 0.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace

' Supplies a fixed integer for each of seven reputation-related settings by matching the current
' mod name in frmMain.modType against a hard-coded list of supported game and mod releases. Each
' property is read-only and recomputes its answer on every read, so the result always follows
' whatever modType holds at that moment and nothing is cached in the structure. Most properties
' give one value to every listed release; only the capture-lord success and tax-collection success
' values differ between releases. A mod name that matches no listed string falls to Case Else,
' where Return Nothing in an Integer property yields 0, so callers get 0 rather than an error for
' unsupported mods.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _ReputationLord

        ''' <summary>
        ''' Gives 16 for every listed release and 0 otherwise; a release that needs a different
        ''' number would need its own Case branch.
        ''' </summary>
        Public ReadOnly Property AskForPardonRejectField As Integer
            Get
                ' The match is on the whole string, including the two spaces after the colon and
                ' before "(default)", so a label that differs only in spacing or wording reaches
                ' Case Else.
                Select Case frmMain.modType
                    ' The same seventeen labels recur across every property here, so adding
                    ' support for a new release means adding its label to each property that
                    ' should return a value for it.
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", _
                         "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", _
                         "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", _
                         "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                         "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", _
                         "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", _
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", _
                         "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", _
                         "M&B:  Native 1.011  (default)"
                        Return 16
                    Case Else
                        ' Return Nothing in an Integer property returns 0, the type's default, not
                        ' a null value.
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 37, the same number TrainTroopsAcceptField returns for the same labels; the two
        ''' are separate properties, so changing one leaves the other as it is.
        ''' </summary>
        Public ReadOnly Property CaptureLordAcceptField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", _
                         "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", _
                         "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", _
                         "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                         "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", _
                         "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", _
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", _
                         "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", _
                         "M&B:  Native 1.011  (default)"
                        Return 37
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Unlike the properties above, this one splits the releases: the sixteen WARBAND and
        ''' WF&amp;S labels return 69, while the M&amp;B label, checked in its own branch below,
        ''' returns 65.
        ''' </summary>
        Public ReadOnly Property CaptureLordSuccessField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", _
                         "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", _
                         "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", _
                         "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                         "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", _
                         "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", _
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", _
                         "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139"
                        Return 69
                    ' For example, with modType set to "M&B:  Native 1.011  (default)", the first
                    ' Case does not match and this branch returns 65.
                    Case "M&B:  Native 1.011  (default)"
                        Return 65
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 37 for all seventeen labels, the same as CaptureLordAcceptField, and 0 for any
        ''' other mod name.
        ''' </summary>
        Public ReadOnly Property TrainTroopsAcceptField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", _
                         "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", _
                         "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", _
                         "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                         "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", _
                         "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", _
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", _
                         "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", _
                         "M&B:  Native 1.011  (default)"
                        Return 37
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 61 for all seventeen labels and 0 for any other mod name.
        ''' </summary>
        Public ReadOnly Property TrainTroopsSuccessField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", _
                         "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", _
                         "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", _
                         "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                         "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", _
                         "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", _
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", _
                         "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", _
                         "M&B:  Native 1.011  (default)"
                        Return 61
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 17 for all seventeen labels; an unlisted mod name yields 0, as in the other
        ''' properties.
        ''' </summary>
        Public ReadOnly Property CollectTaxesAcceptField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", _
                         "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", _
                         "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", _
                         "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                         "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", _
                         "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", _
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", _
                         "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", _
                         "M&B:  Native 1.011  (default)"
                        Return 17
                    Case Else
                        Return Nothing
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Has three Case branches but only two distinct results: Brytenwalda 1.335 and 1.36 return
        ''' 48, and every other listed label returns 44.
        ''' </summary>
        Public ReadOnly Property CollectTaxesSuccessField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", _
                         "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332"
                        Return 44
                    ' Select Case takes the first matching branch from top to bottom, so "WARBAND:
                    ' Brytenwalda 1.332" stops at the previous branch with 44, while "WARBAND:
                    ' Brytenwalda 1.36" misses it and returns 48 here.
                    Case "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36"
                        Return 48
                    ' Returns the same 44 as the first branch, so moving these labels into that
                    ' branch would leave every result unchanged.
                    Case "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                         "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", _
                         "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", _
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", _
                         "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", _
                         "M&B:  Native 1.011  (default)"
                        Return 44
                    Case Else
                        ' Any label not listed above returns 0, the Integer default.
                        Return Nothing
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace

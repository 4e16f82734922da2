' Maps the currently selected mod type, read from frmMain.modType on every access, to one fixed
' Integer per property, for two groups of steps named Step2 and Step3. Every property has the same
' shape: a Select Case over the mod type string with one shared value for sixteen Warband and WF&S
' strings, -1 for the single M&B string, and no Return for anything else. No state is held in the
' structure, so the result can change between calls whenever modType changes, and the properties
' can be read in any order.
Namespace TweakMB
Partial Public Class Tweak

#Region "Bytes Stuff"

#Region "Scripts"

    Partial Public Structure _HowFiefsAreAwarded

        ''' <summary>
        ''' For any of the sixteen listed strings this returns 470; for "M&amp;B:  Native 1.011
        ''' (default)" it returns -1; for any other string it returns 0.
        ''' </summary>
        Public ReadOnly Property Step2ControversyField() As Integer
            Get
                ' The match is on the whole string, so a mod type must be spelled exactly as
                ' listed, including the two spaces after the colon and before "(default)", or it
                ' falls to Case Else.
                Select Case frmMain.modType
                    ' All sixteen strings share one value here because they sit in one Case, so
                    ' adding a mod that uses the same number only means appending its string to
                    ' this list.
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", _
                         "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", _
                         "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", _
                         "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                         "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", _
                         "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", _
                         "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", _
                         "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139"
                        ' Example: with modType "WARBAND:  Diplomacy 3.3.2" the getter stops here
                        ' with 470.
                        Return 470
                    Case "M&B:  Native 1.011  (default)"
                        ' -1 is kept apart from both the listed number and the 0 that unmatched
                        ' strings produce, so the three outcomes stay distinguishable.
                        Return -1
                    ' An unmatched string ends the getter without a Return, so Visual Basic gives
                    ' back the Integer default of 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Uses the same three-way split as Step2ControversyField, returning 493 for the sixteen
        ''' listed strings.
        ''' </summary>
        Public ReadOnly Property Step2RenownPerCenterPointMultiplierField() As Integer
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
                        Return 493
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 497 for the same sixteen strings, -1 for the M&amp;B string and 0 otherwise.
        ''' Changing one property's number does not affect the others, since each property holds its
        ''' own literal.
        ''' </summary>
        Public ReadOnly Property Step2RenownPerCenterPointDividerField() As Integer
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
                        Return 497
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The Step3 properties repeat the Step2 pattern with their own numbers. This one gives 574
        ''' for the listed strings.
        ''' </summary>
        Public ReadOnly Property Step3ControversyField() As Integer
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
                        Return 574
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 569 for the listed strings. Example: "WF&amp;S:  Native 1.138 - 1.139" yields
        ''' 569, while "WF&amp;S:  Native 1.138" without the range suffix matches nothing and yields
        ''' 0.
        ''' </summary>
        Public ReadOnly Property Step3MinimumRelationshipField() As Integer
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
                        Return 569
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 527 for the sixteen listed strings. The case lists here and in the other six
        ''' properties must be kept identical by hand when a mod type is added or renamed.
        ''' </summary>
        Public ReadOnly Property Step3RenownPerCenterPointMultiplierField() As Integer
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
                        Return 527
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 523 for the listed strings, -1 for the M&amp;B string and 0 for anything else,
        ''' like every other property in this structure.
        ''' </summary>
        Public ReadOnly Property Step3RenownPerCenterPointDividerField() As Integer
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
                        ' Last of the seven fixed values; all seven differ, so swapping two Return
                        ' lines would give a property another property's number without any error.
                        Return 523
                    Case "M&B:  Native 1.011  (default)"
                        Return -1
                    ' As in every property, no value is returned from Case Else, so the getter
                    ' yields 0.
                    Case Else
                End Select
            End Get
        End Property

    End Structure

#End Region

#End Region

End Class
End Namespace

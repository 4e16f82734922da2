' Maps the game or mod named in the shared frmMain.modType string to fixed integer values for a
' few dialogue entries and factions. Each property is a read-only getter that runs the same Select
' Case over modType. The getters read no instance state, so their results follow that shared field
' as soon as it changes, and no call order is needed. The Warband-family strings share one branch,
' and the M&B string has its own. Any other string matches neither branch, so the Integer keeps
' its default of zero.
Namespace MB_test
Partial Public Class EFC

    Partial Public Structure _Conversation

        ''' <summary>
        ''' Returns 16 for any of the twelve Warband-family strings listed and -1 for the M&amp;B
        ''' string. A caller can therefore tell the M&amp;B case (-1) from an unrecognised modType
        ''' (0).
        ''' </summary>
        Public ReadOnly Property dlga_mayor_investment_possible_mayor_pretalk_1() As Integer
            Get
                ' Because no Case Else exists, this starts at zero and stays zero when modType
                ' matches neither list.
                Dim value As Integer
                ' Each Case compares whole literal strings, so the spacing must match exactly. For
                ' example, "WARBAND: Native 1.143 (default)" with single spaces matches nothing
                ' and returns 0.
                Select Case frmMain.modType
                    ' One Case with a comma-separated list matches if modType equals any one of
                    ' these twelve strings.
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)"
                        value = 16
                    Case "M&B:  Native 1.011  (default)"
                        value = -1
                End Select
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Same three-way pattern: 35 for the Warband-family list, -1 for the M&amp;B string, and 0
        ''' otherwise.
        ''' </summary>
        Public ReadOnly Property dlga_mayor_investment_possible_mayor_investment() As Integer
            Get
                Dim value As Integer
                ' If a new mod string is added here, it must also be added to every sibling
                ' property, or those properties will return 0 for it.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)"
                        value = 35
                    Case "M&B:  Native 1.011  (default)"
                        value = -1
                End Select
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Returns 13 for the Warband-family list and -1 for the M&amp;B string. An unlisted
        ''' modType returns 0.
        ''' </summary>
        Public ReadOnly Property dlga_mayor_investment_possible_mayor_pretalk_2() As Integer
            Get
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)"
                        value = 13
                    Case "M&B:  Native 1.011  (default)"
                        value = -1
                End Select
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Returns 132 for the Warband-family list and -1 for the M&amp;B string. For example,
        ''' "WF&amp;S:  Native 1.138 - 1.139  (default)" takes the first branch and returns 132.
        ''' </summary>
        Public ReadOnly Property dlga_mayor_investment_confirm_mayor_investment_purchase() As Integer
            Get
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)"
                        value = 132
                    Case "M&B:  Native 1.011  (default)"
                        value = -1
                End Select
                Return value
            End Get
        End Property

    End Structure

    Partial Public Structure _Factions

        Private filler As Boolean

        ''' <summary>
        ''' Both branches assign 5. The result is therefore 5 for every listed mod and 0 only when
        ''' modType is unrecognised. Unlike the conversation values, no negative sentinel appears
        ''' here.
        ''' </summary>
        Public ReadOnly Property fac_outlaws() As Integer
            Get
                ' Zero is the default and is returned only when neither Case list matches.
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)"
                        value = 5
                    Case "M&B:  Native 1.011  (default)"
                        value = 5
                End Select
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Follows the same pattern as fac_outlaws: 5 for both the Warband-family and M&amp;B
        ''' strings, and 0 for any other modType.
        ''' </summary>
        Public ReadOnly Property fac_player_faction() As Integer
            Get
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)"
                        value = 5
                    Case "M&B:  Native 1.011  (default)"
                        value = 5
                End Select
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Returns 5 in both branches, so a caller cannot tell Warband from M&amp;B by this value.
        ''' Only an unrecognised string changes it, to 0.
        ''' </summary>
        Public ReadOnly Property fac_player_supporters_faction() As Integer
            Get
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)"
                        value = 5
                    Case "M&B:  Native 1.011  (default)"
                        value = 5
                End Select
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Also 5 in both branches and 0 when modType is unmatched. Giving one mod a different
        ''' value means splitting its string out of the shared list into its own Case.
        ''' </summary>
        Public ReadOnly Property fac_kingdom_1() As Integer
            Get
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)"
                        value = 5
                    Case "M&B:  Native 1.011  (default)"
                        value = 5
                End Select
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Also 5 for every listed string and 0 otherwise. The Case lists must stay identical to
        ''' the other properties' lists for consistent results.
        ''' </summary>
        Public ReadOnly Property fac_kingdom_2() As Integer
            Get
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)"
                        value = 5
                    Case "M&B:  Native 1.011  (default)"
                        value = 5
                End Select
                Return value
            End Get
        End Property
        ''' <summary>
        ''' Also 5 for both branches and 0 for an unrecognised modType. The branch is chosen afresh
        ''' from frmMain.modType each time the property is read.
        ''' </summary>
        Public ReadOnly Property fac_kingdom_3() As Integer
            Get
                Dim value As Integer
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)"
                        value = 5
                    Case "M&B:  Native 1.011  (default)"
                        value = 5
                End Select
                Return value
            End Get
        End Property

    End Structure

End Class
End Namespace

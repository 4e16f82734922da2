' Assigns each of ten party skills a value that depends on the selected game or mod, by comparing
' frmMain.modType against fixed label strings. Each property reads that shared setting on every
' access, so the result follows the current selection rather than anything stored in the
' structure. Every listed Warband label and both listed non-Warband labels give 5. Any other label
' falls through to an empty Case Else, which leaves the Integer result at its default of 0.
Namespace MB_test
Partial Public Class EFC
    'existing character skills
    Partial Public Structure _Skills
        ''' <summary>
        ''' A property Get that reaches End Get without a Return yields the type's default. So
        ''' skl_trainer gives 0 for an unrecognised or empty modType, and a 0 here means that no
        ''' label matched.
        ''' </summary>
        Public ReadOnly Property skl_trainer() As Integer
            Get
                Select Case frmMain.modType
                    ' Matching uses the full label text, spacing included. The two spaces after
                    ' each colon and before "(default)" must be present exactly as written, so a
                    ' label built with single spaces would miss every case.
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                        "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    ' This group holds the non-Warband labels and returns the same 5 as the
                    ' Warband group. A different figure for these games would be set here without
                    ' touching the Warband list.
                    Case "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 5
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Uses the same label lists and results as skl_trainer. Each property keeps its own copy
        ''' of the labels, so a mod added to one property's list must also be added here.
        ''' </summary>
        Public ReadOnly Property skl_tracking() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                        "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 5
                    ' Empty branch: execution leaves the Select and the Get with no Return, which
                    ' gives 0.
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Uses no field of the structure, so any _Skills value gives the same answer for the same
        ''' modType.
        ''' </summary>
        Public ReadOnly Property skl_tactics() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                        "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 5
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' For example, with modType "WARBAND:  Diplomacy 3.3.2" the first Case matches and the
        ''' result is 5. With "WARBAND:  Diplomacy 4.3" nothing matches and the result is 0.
        ''' </summary>
        Public ReadOnly Property skl_pathfinding() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                        "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 5
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Case labels are tested from top to bottom and the first match wins. Each label appears
        ''' in only one group, so their order does not change the result.
        ''' </summary>
        Public ReadOnly Property skl_spotting() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                        "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 5
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' The value is computed rather than stored, so each read repeats the comparison against up
        ''' to thirteen labels.
        ''' </summary>
        Public ReadOnly Property skl_inventory_management() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                        "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 5
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' Follows the same mapping as the other skills: 5 for the thirteen listed labels and 0
        ''' otherwise.
        ''' </summary>
        Public ReadOnly Property skl_wound_treatment() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                        "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 5
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' If modType is Nothing, Select Case compares it as an empty string. That matches none of
        ''' the labels, so the result is 0.
        ''' </summary>
        Public ReadOnly Property skl_surgery() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                        "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 5
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' There is no setter, so this value changes only when frmMain.modType changes or the label
        ''' lists are edited.
        ''' </summary>
        Public ReadOnly Property skl_first_aid() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                        "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 5
                    Case Else

                End Select
            End Get
        End Property
        ''' <summary>
        ''' The last of the ten skills follows the same pattern, so another skill of this kind would
        ''' copy this block with both label groups.
        ''' </summary>
        Public ReadOnly Property skl_engineer() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", _
                        "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 5
                    Case "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 5
                    Case Else

                End Select
            End Get
        End Property
    End Structure
End Class
End Namespace

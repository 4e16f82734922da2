' Supplies fixed integers for party-size settings, chosen by the game or mod version currently
' selected. Each read-only property of the nested _PartySize structure reads frmMain.modType at
' the moment it is called and matches it against the same seventeen version labels in a Select
' Case, returning the number written for that label. The structure keeps no state of its own, so a
' result always follows whatever modType holds at that time, and no property needs another to be
' called first. A label that no Case lists falls past End Select and out of the getter, which
' yields 0, the default value of Integer.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _PartySize

        ''' <summary>
        ''' Every listed label returns 23, so the result only separates a known label (23) from an
        ''' unlisted one (0). A new version needs its own Case line here and in each sibling
        ''' property; without them that version reads 0 from all seven properties.
        ''' </summary>
        Public ReadOnly Property BonusForLeadershipField() As Integer
            Get
                ' Labels are compared as whole strings, so the text must match exactly, including
                ' the two spaces after the colon and the two before "(default)". A label differing
                ' only in spacing matches no Case and returns 0.
                Select Case frmMain.modType
                    ' WARBAND
                    Case "WARBAND:  Native 1.143  (default)" : Return 23
                    ' Cases are tested top to bottom and the first match wins. No label is
                    ' repeated within a property, so reordering these lines does not change any
                    ' result.
                    Case "WARBAND:  Native 1.134" : Return 23
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 23
                    Case "WARBAND:  Brytenwalda 1.332" : Return 23
                    Case "WARBAND:  Brytenwalda 1.335" : Return 23
                    Case "WARBAND:  Brytenwalda 1.36" : Return 23
                    Case "WARBAND:  Custom Commander 1.326" : Return 23
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 23
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 23
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 23
                        ' MOUNT AND BLADE
                    Case "WF&S:  Native 1.143  (default)" : Return 23
                    Case "WF&S:  Native 1.138 - 1.139" : Return 23
                        ' MOUNT AND BLADE I
                    Case "M&B:  Native 1.011  (default)" : Return 23
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 41 for most labels and 45 for the four Prophesy of Pendor labels. For example,
        ''' modType "WARBAND:  Prophesy of Pendor 3.41" skips the fourteen earlier Cases and returns
        ''' 45, while "WARBAND:  Diplomacy 3.3.2" returns 41.
        ''' </summary>
        Public ReadOnly Property RenownForMoreTroopsField() As Integer
            Get
                Select Case frmMain.modType
                    ' WARBAND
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
                    ' These four Pendor labels are the only ones in this property whose value
                    ' differs from 41. A new Pendor release therefore needs 45 here, not the 41
                    ' shared by the other labels.
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 45
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 45
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 45
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 45
                        ' MOUNT AND BLADE
                    Case "WF&S:  Native 1.143  (default)" : Return 41
                    Case "WF&S:  Native 1.138 - 1.139" : Return 41
                        ' MOUNT AND BLADE I
                    Case "M&B:  Native 1.011  (default)" : Return 41
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 1 for every listed label. As in the other properties, an unlisted label returns
        ''' 0, which is the only way this value can differ.
        ''' </summary>
        Public ReadOnly Property PayTroopsTimerField() As Integer
            Get
                Select Case frmMain.modType
                    ' WARBAND
                    Case "WARBAND:  Native 1.143  (default)" : Return 1
                    Case "WARBAND:  Native 1.134" : Return 1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1
                    Case "WARBAND:  Brytenwalda 1.335" : Return 1
                    Case "WARBAND:  Brytenwalda 1.36" : Return 1
                    Case "WARBAND:  Custom Commander 1.326" : Return 1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 1
                        ' MOUNT AND BLADE
                    Case "WF&S:  Native 1.143  (default)" : Return 1
                    Case "WF&S:  Native 1.138 - 1.139" : Return 1
                        ' MOUNT AND BLADE I
                    Case "M&B:  Native 1.011  (default)" : Return 1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 8 for every listed label, so here too the only other possible result is the 0 an
        ''' unlisted label gets.
        ''' </summary>
        Public ReadOnly Property PreventCompanionsFromLeavingField() As Integer
            Get
                Select Case frmMain.modType
                    ' WARBAND
                    Case "WARBAND:  Native 1.143  (default)" : Return 8
                    Case "WARBAND:  Native 1.134" : Return 8
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 8
                    Case "WARBAND:  Brytenwalda 1.332" : Return 8
                    Case "WARBAND:  Brytenwalda 1.335" : Return 8
                    Case "WARBAND:  Brytenwalda 1.36" : Return 8
                    Case "WARBAND:  Custom Commander 1.326" : Return 8
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 8
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 8
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 8
                        ' MOUNT AND BLADE
                    Case "WF&S:  Native 1.143  (default)" : Return 8
                    Case "WF&S:  Native 1.138 - 1.139" : Return 8
                        ' MOUNT AND BLADE I
                    Case "M&B:  Native 1.011  (default)" : Return 8
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This property and the two after it share one shape: -1 for every label except "WF&amp;S:
        ''' Native 1.143  (default)", which gets its own positive value. The -1 is distinct from the
        ''' 0 an unlisted label produces, so a listed label and an unknown one never give the same
        ''' result here.
        ''' </summary>
        Public ReadOnly Property RenownPerTroopGoodField() As Integer
            Get
                Select Case frmMain.modType
                    ' WARBAND
                    Case "WARBAND:  Native 1.143  (default)" : Return -1
                    Case "WARBAND:  Native 1.134" : Return -1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1
                        ' MOUNT AND BLADE
                    Case "WF&S:  Native 1.143  (default)" : Return 108
                    ' The older WF&S label returns -1, unlike the 1.143 label above, so the two
                    ' WF&S entries are not interchangeable in the three RenownPerTroop properties.
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                        ' MOUNT AND BLADE I
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Follows the same pattern as RenownPerTroopGoodField, with only the WF&amp;S Native 1.143
        ''' label returning a positive number.
        ''' </summary>
        Public ReadOnly Property RenownPerTroopPoorField() As Integer
            Get
                Select Case frmMain.modType
                    ' WARBAND
                    Case "WARBAND:  Native 1.143  (default)" : Return -1
                    Case "WARBAND:  Native 1.134" : Return -1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1
                        ' MOUNT AND BLADE
                    Case "WF&S:  Native 1.143  (default)" : Return 90
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                        ' MOUNT AND BLADE I
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The third property in the RenownPerTroop group, again returning -1 for every label
        ''' except the WF&amp;S Native 1.143 one.
        ''' </summary>
        Public ReadOnly Property RenownPerTroopAverageField() As Integer
            Get
                Select Case frmMain.modType
                    ' WARBAND
                    Case "WARBAND:  Native 1.143  (default)" : Return -1
                    Case "WARBAND:  Native 1.134" : Return -1
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return -1
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return -1
                    Case "WARBAND:  Diplomacy 3.3.2" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return -1
                        ' MOUNT AND BLADE
                    Case "WF&S:  Native 1.143  (default)" : Return 101
                    Case "WF&S:  Native 1.138 - 1.139" : Return -1
                        ' MOUNT AND BLADE I
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace

' Each read-only Integer property here maps the currently selected mod label to a fixed number for
' one ranged-weapon item kind. Every getter reads the shared frmMain.modType at the moment it is
' called. The result therefore follows whatever label is selected when the property is read, not
' when the structure was created. All ten getters test the same list of thirteen labels. A label
' outside that list reaches the empty Case Else, the getter ends without a Return, and Visual
' Basic hands back Integer's default of 0. Supporting a further mod label means adding it to each
' list separately.
Namespace MB_test
Partial Public Class EFC
    Partial Public Structure _Item_Kinds

#Region "ranged weapons"

        ''' <summary>
        ''' Returns 23 for any listed label, the same value as the three axe properties further
        ''' down.
        ''' </summary>
        Public ReadOnly Property itm_throwing_knives() As Integer
            Get
                ' modType is read and compared as a string on every call, with nothing cached, so
                ' changing the selection changes the very next result.
                Select Case frmMain.modType
                    ' A label matches only if it equals one of these entries exactly, spacing
                    ' included; for example, a label with a single space after the colon would
                    ' fall through to Case Else.
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        ' Worked case: with modType equal to the first listed label the getter
                        ' returns 23, and with a label missing from the list it returns 0.
                        Return 23
                    ' No statement follows, so control leaves both the Select and the getter, and
                    ' the property yields 0.
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 29 for the listed labels, the same value as the three bolt properties after it.
        ''' Among the bolts only steel bolts differ, at 27.
        ''' </summary>
        Public ReadOnly Property itm_practice_bolts() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 29
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Uses the same label list and the same 29 as itm_practice_bolts, so the two properties
        ''' cannot be told apart by their result.
        ''' </summary>
        Public ReadOnly Property itm_practice_bolts_9_amount() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 29
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 29 again for the listed labels, and 0 otherwise, as every getter here does.
        ''' </summary>
        Public ReadOnly Property itm_tutorial_bolts() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 29
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 29 for the listed labels. If a new label were added here but not to the practice
        ''' and tutorial bolt lists, those would return 0 for it while this one returned 29.
        ''' </summary>
        Public ReadOnly Property itm_bolts() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 29
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 27, two less than the other bolt properties, and 0 for unlisted labels.
        ''' </summary>
        Public ReadOnly Property itm_steel_bolts() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 27
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 23 for the listed labels, matching the knife property and the other two axe
        ''' properties.
        ''' </summary>
        Public ReadOnly Property itm_light_throwing_axes() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 23
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 23, identical in both labels and value to itm_light_throwing_axes.
        ''' </summary>
        Public ReadOnly Property itm_throwing_axes() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 23
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 23 for the listed labels. Its list must stay in step with the other axe lists if
        ''' all three are to keep returning the same value.
        ''' </summary>
        Public ReadOnly Property itm_heavy_throwing_axes() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 23
                    Case Else
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 25, the only property here with that value. An unlisted label gives 0, as
        ''' elsewhere.
        ''' </summary>
        Public ReadOnly Property itm_practice_javelin() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WF&S:  Native 1.138 - 1.139  (default)", "M&B:  Native 1.011  (default)"
                        Return 25
                    Case Else
                End Select
            End Get
        End Property

#End Region

    End Structure

End Class
End Namespace

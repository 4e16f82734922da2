' Supplies, for each of ten skills, an Integer chosen by the label currently held in
' frmMain.modType. Each read-only property in the nested _Skills structure runs its own Select
' Case on that label and keeps no state, so every read reflects whatever label is set at that
' moment. All thirteen listed labels give 4 in every property. Any other label falls out of the
' Select with no Return, so Visual Basic returns the Integer default, 0. Supporting a new label
' means adding it to all ten properties.
Namespace MB_test
Partial Public Class Tweak

    Partial Structure _Skills

        ''' <summary>
        ''' The label is matched as a whole string, including the two spaces after each colon, so a
        ''' label written with single spacing matches no case and yields 0.
        ''' </summary>
        Public ReadOnly Property LeadershipField As Integer

            Get

                ' frmMain.modType is read again on every access, with nothing cached. Cases are
                ' tested top to bottom and the first match returns at once. Since no label is
                ' listed twice, the order of the cases does not change the result.
                Select Case frmMain.modType

                    ' Worked example: with modType set to "WARBAND:  Native 1.134", this case
                    ' fails, the next one matches, and the getter returns 4 without reaching Case
                    ' Else.
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    ' The WF&S label is a separate string from every WARBAND label, so it needs
                    ' its own case here and in each sibling property.
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 4

                    ' The M&B label sits apart from the other labels but still maps to 4.
                    Case "M&B:  Native 1.011  (default)" : Return 4

                    ' Case Else has no body, so control falls through to End Get without a Return
                    ' and the property gives 0 for any unlisted label.
                    Case Else

                End Select

            End Get

        End Property

        ''' <summary>
        ''' This property holds its own copy of the label table. Changing the value for one mod here
        ''' leaves LeadershipField and the other skills untouched.
        ''' </summary>
        Public ReadOnly Property PowerThrowField As Integer

            Get

                ' Only the label decides the result; the getter takes no arguments and reads
                ' nothing else.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 4

                    ' Removing this case would make the M&B label give 0 here while still giving 4
                    ' in the other skills.
                    Case "M&B:  Native 1.011  (default)" : Return 4

                    ' An unmatched label returns 0 here, just as it does in every other property.
                    Case Else

                End Select

            End Get

        End Property

        ''' <summary>
        ''' The thirteen-label table is repeated here. A label present in one property but missing
        ''' from another would give 4 in the first and 0 in the second, so the lists must be kept in
        ''' step.
        ''' </summary>
        Public ReadOnly Property PowerStrikeField As Integer

            Get

                ' Each call runs the comparisons afresh, so a change to modType between two reads
                ' changes what the second read returns.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 4

                    Case "M&B:  Native 1.011  (default)" : Return 4

                    ' Falling through here ends the getter with the default 0 rather than raising
                    ' an error.
                    Case Else

                End Select

            End Get

        End Property

        ''' <summary>
        ''' Reading this property changes no state, so the skill properties can be read any number
        ''' of times and in any order.
        ''' </summary>
        Public ReadOnly Property RidingField As Integer

            Get

                ' The same label set and value apply as in the properties above.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 4

                    Case "M&B:  Native 1.011  (default)" : Return 4

                    ' With no Return after Case Else, 0 is what callers receive for labels this
                    ' table does not list.
                    Case Else

                End Select

            End Get

        End Property

        ''' <summary>
        ''' The getter's only input is the label, so two reads can differ only if modType changed
        ''' between them.
        ''' </summary>
        Public ReadOnly Property PathfindingField As Integer

            Get

                ' Example: an unlisted label such as "WARBAND:  Native 1.200" matches none of the
                ' cases below and returns 0.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 4

                    Case "M&B:  Native 1.011  (default)" : Return 4

                    Case Else

                End Select

            End Get

        End Property

        ''' <summary>
        ''' This property follows the same pattern. All thirteen labels map to 4, and no label gets
        ''' a value of its own.
        ''' </summary>
        Public ReadOnly Property PrisonerManagementField As Integer

            Get

                ' Labels are compared in full, so a label that only starts with "WARBAND:" does
                ' not match any WARBAND case.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 4

                    Case "M&B:  Native 1.011  (default)" : Return 4

                    ' Unmatched labels end here and produce 0.
                    Case Else

                End Select

            End Get

        End Property

        ''' <summary>
        ''' Editing a label string here without making the same change elsewhere would make
        ''' ShieldField disagree with the other skills for that mod.
        ''' </summary>
        Public ReadOnly Property ShieldField As Integer

            Get

                ' The match is driven by the current modType value at the moment of each read.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 4

                    Case "M&B:  Native 1.011  (default)" : Return 4

                    Case Else

                End Select

            End Get

        End Property

        ''' <summary>
        ''' This property maps the same thirteen labels to 4 and leaves all other labels at 0.
        ''' </summary>
        Public ReadOnly Property PowerDrawField As Integer

            Get

                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 4

                    Case "M&B:  Native 1.011  (default)" : Return 4

                    ' Reaching this branch returns the Integer default, because the getter has no
                    ' Return statement after the Select.
                    Case Else

                End Select

            End Get

        End Property

        ''' <summary>
        ''' Callers cannot tell from the result whether they got a listed label's value or the
        ''' default, except that every listed label gives 4 and the default is 0.
        ''' </summary>
        Public ReadOnly Property PersuasionField As Integer

            Get

                ' Example: "WARBAND:  Floris Mod Pack 2.40" passes the first seven cases, matches
                ' the eighth and returns 4.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 4

                    Case "M&B:  Native 1.011  (default)" : Return 4

                    Case Else

                End Select

            End Get

        End Property

        ''' <summary>
        ''' The last of the ten skill properties keeps the identical table, so a new label added to
        ''' the others must also be added here.
        ''' </summary>
        Public ReadOnly Property LootingField As Integer

            Get

                ' As in the other properties, each access re-reads modType and tests the cases in
                ' order.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 4

                    Case "M&B:  Native 1.011  (default)" : Return 4

                    ' Here too, an unlisted label reaches End Get and the property returns 0.
                    Case Else

                End Select

            End Get

        End Property

    End Structure

End Class
End Namespace

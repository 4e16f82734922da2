' Maps the selected game or mod, read as the text in frmMain.modType, to an integer for each of
' six skills, from Pathfinding through Riding, as read-only properties on the nested _Skills
' structure of Tweak. Every property runs the same Select Case over the same seventeen mod labels,
' returning 4 for any of them and 0 for anything else, so a 0 is the only sign that the label is
' not one these properties know. Nothing is stored here: each read looks up frmMain.modType
' afresh, so the result follows whatever that value holds at the moment of the call.
Namespace TweakMB
Partial Public Class Tweak
    Partial Public Structure _Skills

#Region "[Attribute Field Properties]"
        ''' <summary>
        ''' Has no setter and caches nothing, so when the mod selection changes, the next read of
        ''' this property already reflects it.
        ''' </summary>
        Public ReadOnly Property PathfindingField As Integer
            Get
                ' Labels are compared as whole strings, so the spacing inside them counts:
                ' "WARBAND:  Diplomacy 3.3.2" with two spaces after the colon returns 4, while the
                ' same text with a single space misses every case and returns 0.
                Select Case frmMain.modType
                    'Warband
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Brytenwalda 1.335" : Return 4
                    Case "WARBAND:  Brytenwalda 1.36" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 4
                        'WFaS
                    Case "WF&S:  Native 1.143  (default)" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139" : Return 4
                        'M&B
                    Case "M&B:  Native 1.011  (default)" : Return 4
                    ' Any label outside the list, such as one for a newly supported mod, yields 0.
                    ' A new mod has to be added here and to each of the five other properties to
                    ' keep the six lists in step.
                    Case Else : Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Holds its own copy of the seventeen labels, identical to PathfindingField's, so editing
        ''' one property's list leaves the others unchanged.
        ''' </summary>
        Public ReadOnly Property PersuasionField As Integer
            Get
                ' Same exact-string match on frmMain.modType, so a mistyped label gives 0 here
                ' just as it does for Pathfinding.
                Select Case frmMain.modType
                    'Warband
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Brytenwalda 1.335" : Return 4
                    Case "WARBAND:  Brytenwalda 1.36" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 4
                        'WFaS
                    Case "WF&S:  Native 1.143  (default)" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139" : Return 4
                        'M&B
                    Case "M&B:  Native 1.011  (default)" : Return 4
                    ' An unlisted label returns 0, matching what the other skill properties return
                    ' for the same label.
                    Case Else : Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same mapping as the properties above: 4 for each listed label, 0 otherwise, evaluated on
        ''' every read.
        ''' </summary>
        Public ReadOnly Property PowerDrawField As Integer
            Get
                ' Compared whole and character for character, including the two spaces after each
                ' colon.
                Select Case frmMain.modType
                    'Warband
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Brytenwalda 1.335" : Return 4
                    Case "WARBAND:  Brytenwalda 1.36" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 4
                        'WFaS
                    Case "WF&S:  Native 1.143  (default)" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139" : Return 4
                        'M&B
                    Case "M&B:  Native 1.011  (default)" : Return 4
                    ' Falls back to 0 for an unrecognised label; keep this list in step with the
                    ' other five when adding a mod.
                    Case Else : Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Uses the same seventeen labels and the same 4-or-0 result as the other skill properties
        ''' in this structure.
        ''' </summary>
        Public ReadOnly Property PowerStrikeField As Integer
            Get
                ' A label such as "WF&S:  Native 1.138 - 1.139" must match in full, hyphen and
                ' spaces included, to reach its case.
                Select Case frmMain.modType
                    'Warband
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Brytenwalda 1.335" : Return 4
                    Case "WARBAND:  Brytenwalda 1.36" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 4
                        'WFaS
                    Case "WF&S:  Native 1.143  (default)" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139" : Return 4
                        'M&B
                    Case "M&B:  Native 1.011  (default)" : Return 4
                    ' Reached for every label not written out above, and returns 0.
                    Case Else : Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same table as PowerStrikeField; each read re-evaluates frmMain.modType, with nothing
        ''' kept between calls.
        ''' </summary>
        Public ReadOnly Property PowerThrowField As Integer
            Get
                ' The "(default)" labels are matched like any other, so the text in brackets must
                ' be present for them to return 4.
                Select Case frmMain.modType
                    'Warband
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Brytenwalda 1.335" : Return 4
                    Case "WARBAND:  Brytenwalda 1.36" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 4
                        'WFaS
                    Case "WF&S:  Native 1.143  (default)" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139" : Return 4
                        'M&B
                    Case "M&B:  Native 1.011  (default)" : Return 4
                    ' Any other label yields 0.
                    Case Else : Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same label list and values as the properties above; as with them, nothing is cached
        ''' between reads.
        ''' </summary>
        Public ReadOnly Property PrisonerManagementField As Integer
            Get
                ' With "M&B:  Native 1.011  (default)" selected, this reaches the M&B case and
                ' returns 4; with no listed label it ends at Case Else with 0.
                Select Case frmMain.modType
                    'Warband
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Brytenwalda 1.335" : Return 4
                    Case "WARBAND:  Brytenwalda 1.36" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 4
                        'WFaS
                    Case "WF&S:  Native 1.143  (default)" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139" : Return 4
                        'M&B
                    Case "M&B:  Native 1.011  (default)" : Return 4
                    ' Returns 0 for any label outside the list.
                    Case Else : Return 0
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Last of the six skill properties, with the same seventeen labels mapped to 4 and
        ''' everything else to 0.
        ''' </summary>
        Public ReadOnly Property RidingField As Integer
            Get
                ' The match is exact, so a label has to be copied with its spacing intact when it
                ' is added here or to any other of the six properties.
                Select Case frmMain.modType
                    'Warband
                    Case "WARBAND:  Native 1.143  (default)" : Return 4
                    Case "WARBAND:  Native 1.134" : Return 4
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 4
                    Case "WARBAND:  Brytenwalda 1.332" : Return 4
                    Case "WARBAND:  Brytenwalda 1.335" : Return 4
                    Case "WARBAND:  Brytenwalda 1.36" : Return 4
                    Case "WARBAND:  Custom Commander 1.326" : Return 4
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 4
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 4
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 4
                        'WFaS
                    Case "WF&S:  Native 1.143  (default)" : Return 4
                    Case "WF&S:  Native 1.138 - 1.139" : Return 4
                        'M&B
                    Case "M&B:  Native 1.011  (default)" : Return 4
                    ' Unknown labels give 0, the same fallback as in every other property here, so
                    ' callers can treat 0 the same way whichever skill they read.
                    Case Else : Return 0
                End Select
            End Get
        End Property

#End Region

    End Structure

End Class
End Namespace

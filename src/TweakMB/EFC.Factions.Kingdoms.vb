' Maps the program's current mod selection, read from frmMain.modType, to an Integer for each of
' seven read-only properties of the _Factions structure nested in EFC. Each getter runs its own
' Select Case over the same seventeen selection strings, and every listed string yields 5, so the
' seven properties return identical results. Nothing is stored in the structure: each read
' evaluates modType again, so a property's value follows whatever selection is current at the
' moment it is read. The only ordering need is that modType holds the intended selection before
' any of these properties is read.
Namespace TweakMB
Partial Public Class EFC
    Partial Structure _Factions
        Public ReadOnly Property fac_kingdom_1 As Integer
            Get
                ' v is assigned only inside the Select Case, so a modType that matches none of the
                ' listed strings leaves it at the Integer default and the getter returns 0 without
                ' raising an error.
                Dim v As Integer

                ' Each Case compares the whole selection string, spacing included, so the double
                ' spaces after the colon and before "(default)" must match exactly; a selection
                ' spelled "WARBAND: Native 1.143 (default)" with single spaces matches no Case and
                ' yields 0.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : v = 5
                    Case "WARBAND:  Native 1.134" : v = 5
                    Case "WARBAND:  1257 AD 0.95pre10" : v = 5
                    Case "WARBAND:  Brytenwalda 1.332" : v = 5
                    Case "WARBAND:  Brytenwalda 1.335" : v = 5
                    Case "WARBAND:  Brytenwalda 1.36" : v = 5
                    Case "WARBAND:  Custom Commander 1.326" : v = 5
                    Case "WARBAND:  Diplomacy 3.3.2" : v = 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : v = 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : v = 5
                    ' "3.3 - 3.301" is one literal string, not a numeric range, so a selection of
                    ' just "WARBAND:  Prophesy of Pendor 3.3" would not match here and would
                    ' return 0.
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : v = 5
                    ' The "WF&S:" and "M&B:" prefixes make these separate Cases from the WARBAND
                    ' Native entries even where the version number is the same, so each prefix
                    ' must be listed on its own.
                    Case "WF&S:  Native 1.143  (default)" : v = 5
                    Case "WF&S:  Native 1.138 - 1.139" : v = 5
                    Case "M&B:  Native 1.011  (default)" : v = 5
                End Select

                ' Returns 5 for any of the seventeen listed selections and 0 otherwise.
                Return v
            End Get
        End Property
        ''' <summary>
        ''' Same seventeen selections and same result of 5 as fac_kingdom_1, evaluated independently
        ''' on every read.
        ''' </summary>
        Public ReadOnly Property fac_kingdom_2 As Integer
            Get
                ' As in the first property, an unlisted selection leaves v at 0.
                Dim v As Integer

                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : v = 5
                    Case "WARBAND:  Native 1.134" : v = 5
                    Case "WARBAND:  1257 AD 0.95pre10" : v = 5
                    Case "WARBAND:  Brytenwalda 1.332" : v = 5
                    Case "WARBAND:  Brytenwalda 1.335" : v = 5
                    Case "WARBAND:  Brytenwalda 1.36" : v = 5
                    Case "WARBAND:  Custom Commander 1.326" : v = 5
                    Case "WARBAND:  Diplomacy 3.3.2" : v = 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : v = 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : v = 5
                    Case "WF&S:  Native 1.143  (default)" : v = 5
                    Case "WF&S:  Native 1.138 - 1.139" : v = 5
                    Case "M&B:  Native 1.011  (default)" : v = 5
                End Select

                ' Returns 5 for a listed selection, otherwise 0.
                Return v
            End Get
        End Property
        ''' <summary>
        ''' Evaluated independently with its own copy of the seventeen-string list; a change to one
        ''' property's list does not carry over to the others.
        ''' </summary>
        Public ReadOnly Property fac_kingdom_3 As Integer
            Get
                Dim v As Integer

                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : v = 5
                    Case "WARBAND:  Native 1.134" : v = 5
                    Case "WARBAND:  1257 AD 0.95pre10" : v = 5
                    Case "WARBAND:  Brytenwalda 1.332" : v = 5
                    Case "WARBAND:  Brytenwalda 1.335" : v = 5
                    Case "WARBAND:  Brytenwalda 1.36" : v = 5
                    Case "WARBAND:  Custom Commander 1.326" : v = 5
                    Case "WARBAND:  Diplomacy 3.3.2" : v = 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : v = 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : v = 5
                    Case "WF&S:  Native 1.143  (default)" : v = 5
                    Case "WF&S:  Native 1.138 - 1.139" : v = 5
                    Case "M&B:  Native 1.011  (default)" : v = 5
                End Select

                ' Returns 5 for a listed selection, otherwise 0.
                Return v
            End Get
        End Property
        ''' <summary>
        ''' Same mapping as the other kingdom properties: each of the seventeen listed selections
        ''' gives 5.
        ''' </summary>
        Public ReadOnly Property fac_kingdom_4 As Integer
            Get
                Dim v As Integer

                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : v = 5
                    Case "WARBAND:  Native 1.134" : v = 5
                    Case "WARBAND:  1257 AD 0.95pre10" : v = 5
                    Case "WARBAND:  Brytenwalda 1.332" : v = 5
                    Case "WARBAND:  Brytenwalda 1.335" : v = 5
                    Case "WARBAND:  Brytenwalda 1.36" : v = 5
                    Case "WARBAND:  Custom Commander 1.326" : v = 5
                    Case "WARBAND:  Diplomacy 3.3.2" : v = 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : v = 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : v = 5
                    Case "WF&S:  Native 1.143  (default)" : v = 5
                    Case "WF&S:  Native 1.138 - 1.139" : v = 5
                    Case "M&B:  Native 1.011  (default)" : v = 5
                End Select

                ' Returns 5 for a listed selection, otherwise 0.
                Return v
            End Get
        End Property
        ''' <summary>
        ''' Same seventeen selections, each giving 5; an unlisted selection falls through to 0.
        ''' </summary>
        Public ReadOnly Property fac_kingdom_5 As Integer
            Get
                Dim v As Integer

                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : v = 5
                    Case "WARBAND:  Native 1.134" : v = 5
                    Case "WARBAND:  1257 AD 0.95pre10" : v = 5
                    Case "WARBAND:  Brytenwalda 1.332" : v = 5
                    Case "WARBAND:  Brytenwalda 1.335" : v = 5
                    Case "WARBAND:  Brytenwalda 1.36" : v = 5
                    Case "WARBAND:  Custom Commander 1.326" : v = 5
                    Case "WARBAND:  Diplomacy 3.3.2" : v = 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : v = 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : v = 5
                    Case "WF&S:  Native 1.143  (default)" : v = 5
                    Case "WF&S:  Native 1.138 - 1.139" : v = 5
                    Case "M&B:  Native 1.011  (default)" : v = 5
                End Select

                ' Returns 5 for a listed selection, otherwise 0.
                Return v
            End Get
        End Property
        ''' <summary>
        ''' Last of the six numbered kingdom properties, with the same seventeen selections each
        ''' giving 5.
        ''' </summary>
        Public ReadOnly Property fac_kingdom_6 As Integer
            Get
                Dim v As Integer

                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : v = 5
                    Case "WARBAND:  Native 1.134" : v = 5
                    Case "WARBAND:  1257 AD 0.95pre10" : v = 5
                    Case "WARBAND:  Brytenwalda 1.332" : v = 5
                    Case "WARBAND:  Brytenwalda 1.335" : v = 5
                    Case "WARBAND:  Brytenwalda 1.36" : v = 5
                    Case "WARBAND:  Custom Commander 1.326" : v = 5
                    Case "WARBAND:  Diplomacy 3.3.2" : v = 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : v = 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : v = 5
                    Case "WF&S:  Native 1.143  (default)" : v = 5
                    Case "WF&S:  Native 1.138 - 1.139" : v = 5
                    Case "M&B:  Native 1.011  (default)" : v = 5
                End Select

                ' Returns 5 for a listed selection, otherwise 0.
                Return v
            End Get
        End Property
        ''' <summary>
        ''' Uses the same seventeen selection strings and result as the six properties above; a new
        ''' selection must be added here as well as in each of them, or this property alone would
        ''' return 0 for it.
        ''' </summary>
        Public ReadOnly Property fac_manhunters As Integer
            Get
                Dim v As Integer

                ' Read fresh on each access, so switching the selection in frmMain changes the
                ' next value returned here.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : v = 5
                    Case "WARBAND:  Native 1.134" : v = 5
                    Case "WARBAND:  1257 AD 0.95pre10" : v = 5
                    Case "WARBAND:  Brytenwalda 1.332" : v = 5
                    Case "WARBAND:  Brytenwalda 1.335" : v = 5
                    Case "WARBAND:  Brytenwalda 1.36" : v = 5
                    Case "WARBAND:  Custom Commander 1.326" : v = 5
                    Case "WARBAND:  Diplomacy 3.3.2" : v = 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : v = 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : v = 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : v = 5
                    Case "WF&S:  Native 1.143  (default)" : v = 5
                    Case "WF&S:  Native 1.138 - 1.139" : v = 5
                    Case "M&B:  Native 1.011  (default)" : v = 5
                End Select

                ' Returns 5 for any listed selection and 0 for anything else, matching the other
                ' six properties.
                Return v
            End Get
        End Property
    End Structure
End Class
End Namespace

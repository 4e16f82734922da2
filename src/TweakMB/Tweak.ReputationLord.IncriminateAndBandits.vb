' Supplies fixed integers for the meet-spy, incriminate-commander and deal-with-bandits entries of
' _ReputationLord, each chosen by matching the shared string frmMain.modType against the same list
' of seventeen game and mod labels. The properties are read-only, keep no state of their own and
' read nothing but that string, so their results follow whatever frmMain.modType holds at the
' moment of the call and need no setup order among themselves. Within each property every listed
' label returns one shared number, with a single exception in DealWithBanditsAcceptField. A label
' outside the list matches no case, so the getter ends without a Return and yields Integer's
' default of 0.
Namespace TweakMB
Partial Public Class Tweak


    Partial Public Structure _ReputationLord

#Region " Properties "

        ''' <summary>
        ''' Returns 12 for every one of the seventeen listed labels, so the Select only separates
        ''' known labels (12) from unknown ones (0).
        ''' </summary>
        Public ReadOnly Property MeetSpySuccessField() As Integer
            Get

                ' Each Case Is = compares the whole string, so spacing counts: the labels contain
                ' two spaces after the colon and before "(default)", and a label typed with one
                ' space falls through to 0. Letter case counts too under VB's default binary
                ' Option Compare.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 12
                    Case Is = "WARBAND:  Native 1.134" : Return 12
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 12
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 12
                    Case Is = "WARBAND:  Brytenwalda 1.335" : Return 12
                    Case Is = "WARBAND:  Brytenwalda 1.36" : Return 12
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 12
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 12
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 12
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 12
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return 12
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return 12
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 12
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41" : Return 12
                    Case Is = "WF&S:  Native 1.143  (default)" : Return 12
                    Case Is = "WF&S:  Native 1.138 - 1.139" : Return 12
                    ' The list is closed; a new label must be added here and in every other
                    ' property of this structure, or those properties return 0 for it.
                    Case Is = "M&B:  Native 1.011  (default)" : Return 12
                End Select

            End Get
        End Property


        #Region " Incriminate Commander "

        ''' <summary>
        ''' Yields 32 for each listed label and 0 for anything else; like the other
        ''' incriminate-commander properties it does not vary between the game and mod labels.
        ''' </summary>
        Public ReadOnly Property IncriminateCommanderAcceptField() As Integer
            Get

                ' Same seventeen labels in the same order as MeetSpySuccessField; keeping the
                ' lists aligned makes a missing label easy to spot when comparing properties.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 32
                    Case Is = "WARBAND:  Native 1.134" : Return 32
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 32
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 32
                    Case Is = "WARBAND:  Brytenwalda 1.335" : Return 32
                    Case Is = "WARBAND:  Brytenwalda 1.36" : Return 32
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 32
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 32
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 32
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 32
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return 32
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return 32
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 32
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41" : Return 32
                    Case Is = "WF&S:  Native 1.143  (default)" : Return 32
                    Case Is = "WF&S:  Native 1.138 - 1.139" : Return 32
                    Case Is = "M&B:  Native 1.011  (default)" : Return 32
                End Select

            End Get
        End Property

        ''' <summary>
        ''' Returns 12 for all listed labels, the same value as MeetSpySuccessField, though the two
        ''' are kept as separate properties so either can change for one label without touching the
        ''' other.
        ''' </summary>
        Public ReadOnly Property IncriminateCommanderRejectField() As Integer
            Get

                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 12
                    Case Is = "WARBAND:  Native 1.134" : Return 12
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 12
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 12
                    Case Is = "WARBAND:  Brytenwalda 1.335" : Return 12
                    Case Is = "WARBAND:  Brytenwalda 1.36" : Return 12
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 12
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 12
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 12
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 12
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return 12
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return 12
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 12
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41" : Return 12
                    Case Is = "WF&S:  Native 1.143  (default)" : Return 12
                    Case Is = "WF&S:  Native 1.138 - 1.139" : Return 12
                    Case Is = "M&B:  Native 1.011  (default)" : Return 12
                End Select

            End Get
        End Property

        ''' <summary>
        ''' Gives 40 for each known label; a caller comparing this with
        ''' IncriminateCommanderAcceptField (32) sees a constant gap of 8 for every listed label,
        ''' and both drop to 0 together for an unknown label.
        ''' </summary>
        Public ReadOnly Property IncriminateCommanderSuccessField() As Integer
            Get

                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 40
                    Case Is = "WARBAND:  Native 1.134" : Return 40
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 40
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 40
                    Case Is = "WARBAND:  Brytenwalda 1.335" : Return 40
                    Case Is = "WARBAND:  Brytenwalda 1.36" : Return 40
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 40
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 40
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 40
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 40
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return 40
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return 40
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 40
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41" : Return 40
                    Case Is = "WF&S:  Native 1.143  (default)" : Return 40
                    Case Is = "WF&S:  Native 1.138 - 1.139" : Return 40
                    Case Is = "M&B:  Native 1.011  (default)" : Return 40
                End Select

            End Get
        End Property

        ''' <summary>
        ''' Returns 26 for each listed label; for an unlisted label it returns 0 like its siblings,
        ''' so a caller cannot tell an unknown label apart from a genuine zero by this value alone.
        ''' </summary>
        Public ReadOnly Property IncriminateCommanderFailedField() As Integer
            Get

                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 26
                    Case Is = "WARBAND:  Native 1.134" : Return 26
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 26
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 26
                    Case Is = "WARBAND:  Brytenwalda 1.335" : Return 26
                    Case Is = "WARBAND:  Brytenwalda 1.36" : Return 26
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 26
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 26
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 26
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 26
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return 26
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return 26
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 26
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41" : Return 26
                    Case Is = "WF&S:  Native 1.143  (default)" : Return 26
                    Case Is = "WF&S:  Native 1.138 - 1.139" : Return 26
                    Case Is = "M&B:  Native 1.011  (default)" : Return 26
                End Select

            End Get
        End Property

        #End Region


        #Region " DealWithBandits "

        ''' <summary>
        ''' This is the one property whose result depends on which listed label is active: the
        ''' sixteen WARBAND and WF&amp;S labels give 18, while the M&amp;B label gives 35.
        ''' </summary>
        Public ReadOnly Property DealWithBanditsAcceptField() As Integer
            Get

                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 18
                    Case Is = "WARBAND:  Native 1.134" : Return 18
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 18
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 18
                    Case Is = "WARBAND:  Brytenwalda 1.335" : Return 18
                    Case Is = "WARBAND:  Brytenwalda 1.36" : Return 18
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 18
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 18
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 18
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 18
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return 18
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return 18
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 18
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41" : Return 18
                    Case Is = "WF&S:  Native 1.143  (default)" : Return 18
                    Case Is = "WF&S:  Native 1.138 - 1.139" : Return 18
                    ' Example: with frmMain.modType set to "M&B:  Native 1.011  (default)" this
                    ' getter returns 35, whereas "WF&S:  Native 1.143  (default)" on the line
                    ' above returns 18; DealWithBanditsSuccessField still returns 22 for both.
                    Case Is = "M&B:  Native 1.011  (default)" : Return 35
                End Select

            End Get
        End Property

        ''' <summary>
        ''' Returns 22 for every listed label, including the M&amp;B one, so only the accept value
        ''' above differs between the game families.
        ''' </summary>
        Public ReadOnly Property DealWithBanditsSuccessField() As Integer
            Get

                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)" : Return 22
                    Case Is = "WARBAND:  Native 1.134" : Return 22
                    Case Is = "WARBAND:  1257 AD 0.95pre10" : Return 22
                    Case Is = "WARBAND:  Brytenwalda 1.332" : Return 22
                    Case Is = "WARBAND:  Brytenwalda 1.335" : Return 22
                    Case Is = "WARBAND:  Brytenwalda 1.36" : Return 22
                    Case Is = "WARBAND:  Custom Commander 1.326" : Return 22
                    Case Is = "WARBAND:  Diplomacy 3.3.2" : Return 22
                    Case Is = "WARBAND:  Floris Mod Pack 2.30" : Return 22
                    Case Is = "WARBAND:  Floris Mod Pack 2.40" : Return 22
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204" : Return 22
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205" : Return 22
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 22
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41" : Return 22
                    Case Is = "WF&S:  Native 1.143  (default)" : Return 22
                    Case Is = "WF&S:  Native 1.138 - 1.139" : Return 22
                    ' An unmatched modType ends the Select with no value set, and the property
                    ' then returns 0 exactly as the other five do.
                    Case Is = "M&B:  Native 1.011  (default)" : Return 22
                End Select

            End Get
        End Property

        #End Region


        #End Region


    End Structure


End Class
End Namespace

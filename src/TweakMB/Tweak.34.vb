Namespace TweakMB
Partial Public Class Tweak

    ' ********************************
    ' Routines for Troop Wages
    ' ********************************

    Partial Public Structure _TroopWages
        ''' <summary>
        ''' The value is looked up from frmMain.modType on every read and never cached, so it always
        ''' follows the current selection.
        ''' </summary>
        Public ReadOnly Property MercenaryDividerField() As Integer
            Get
                ' The label must match frmMain.modType exactly, double spaces included. If no Case
                ' matches, the getter ends without a Return, so it yields 0, the Integer default.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 87
                    Case "WARBAND:  Native 1.134" : Return 87
                    ' This mod gets -1 rather than a real value. Callers can tell it apart from
                    ' the 0 that an unmatched label produces.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return 87
                    Case "WARBAND:  Brytenwalda 1.335" : Return 123
                    Case "WARBAND:  Brytenwalda 1.36" : Return 123
                    Case "WARBAND:  Custom Commander 1.326" : Return 92
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 87
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 87
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 87
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 82
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 82
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 82
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 82
                    Case "WF&S:  Native 1.143  (default)" : Return 87
                    Case "WF&S:  Native 1.138 - 1.139" : Return 87
                    Case "M&B:  Native 1.011  (default)" : Return 82
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This uses the same label set as MercenaryDividerField. A new game or mod needs a Case in
        ''' every property of both structures, or it silently gets 0 there.
        ''' </summary>
        Public ReadOnly Property CompanionMultiplierField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 100
                    Case "WARBAND:  Native 1.134" : Return 100
                    ' This -1 lines up with the -1 for the same mod in MercenaryDividerField.
                    Case "WARBAND:  1257 AD 0.95pre10" : Return -1
                    Case "WARBAND:  Brytenwalda 1.332" : Return 100
                    Case "WARBAND:  Brytenwalda 1.335" : Return 148
                    Case "WARBAND:  Brytenwalda 1.36" : Return 148
                    Case "WARBAND:  Custom Commander 1.326" : Return 105
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 100
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 100
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 100
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 95
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 95
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 95
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 95
                    Case "WF&S:  Native 1.143  (default)" : Return 100
                    Case "WF&S:  Native 1.138 - 1.139" : Return 100
                    Case "M&B:  Native 1.011  (default)" : Return 95
                End Select
            End Get
        End Property


        ''' <summary>
        ''' This value is 105 for every label except the two later Brytenwalda versions.
        ''' </summary>
        Public ReadOnly Property GarrisonDividerField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 105
                    Case "WARBAND:  Native 1.134" : Return 105
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 105
                    Case "WARBAND:  Brytenwalda 1.332" : Return 105
                    ' Both later Brytenwalda versions return -1 here, yet still return real values
                    ' in the other three wage properties.
                    Case "WARBAND:  Brytenwalda 1.335" : Return -1
                    Case "WARBAND:  Brytenwalda 1.36" : Return -1
                    Case "WARBAND:  Custom Commander 1.326" : Return 105
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 105
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 105
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 105
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 105
                    Case "WF&S:  Native 1.143  (default)" : Return 105
                    Case "WF&S:  Native 1.138 - 1.139" : Return 105
                    Case "M&B:  Native 1.011  (default)" : Return 105
                End Select
            End Get
        End Property

        ''' <summary>
        ''' No label returns -1 here. 1257 AD has its own value, 121, even though it gets -1 in
        ''' MercenaryDividerField and CompanionMultiplierField.
        ''' </summary>
        Public ReadOnly Property ReductionPerLeadershipField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 111
                    Case "WARBAND:  Native 1.134" : Return 111
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 121
                    Case "WARBAND:  Brytenwalda 1.332" : Return 111
                    Case "WARBAND:  Brytenwalda 1.335" : Return 159
                    Case "WARBAND:  Brytenwalda 1.36" : Return 159
                    Case "WARBAND:  Custom Commander 1.326" : Return 116
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 111
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 111
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 111
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 106
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 106
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 106
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 106
                    Case "WF&S:  Native 1.143  (default)" : Return 111
                    Case "WF&S:  Native 1.138 - 1.139" : Return 111
                    Case "M&B:  Native 1.011  (default)" : Return 106
                End Select
            End Get
        End Property

    End Structure


    ' ********************************
    ' Routines for Reputation Village
    ' ********************************

    Partial Public Structure _ReputationVillage
        Public DeliverGrainAccept As String
        ''' <summary>
        ''' Every listed label returns 16, but an unmatched label still yields 0, so a new label
        ''' needs its own Case here too.
        ''' </summary>
        Public ReadOnly Property DeliverGrainAcceptField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Brytenwalda 1.335" : Return 16
                    Case "WARBAND:  Brytenwalda 1.36" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 16
                    Case "WF&S:  Native 1.143  (default)" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139" : Return 16
                    Case "M&B:  Native 1.011  (default)" : Return 16
                End Select
            End Get
        End Property

        Public DeliverGrainSuccess As String
        ''' <summary>
        ''' Every listed label returns 34. An unmatched label yields 0.
        ''' </summary>
        Public ReadOnly Property DeliverGrainSuccessField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 34
                    Case "WARBAND:  Native 1.134" : Return 34
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 34
                    Case "WARBAND:  Brytenwalda 1.332" : Return 34
                    Case "WARBAND:  Brytenwalda 1.335" : Return 34
                    Case "WARBAND:  Brytenwalda 1.36" : Return 34
                    Case "WARBAND:  Custom Commander 1.326" : Return 34
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 34
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 34
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 34
                    Case "WF&S:  Native 1.143  (default)" : Return 34
                    Case "WF&S:  Native 1.138 - 1.139" : Return 34
                    Case "M&B:  Native 1.011  (default)" : Return 34
                End Select
            End Get
        End Property

        Public DeliverCattleAccept As String
        ''' <summary>
        ''' This returns the same 16 for every label as DeliverGrainAcceptField. The two are
        ''' separate tables, so changing one leaves the other as it is.
        ''' </summary>
        Public ReadOnly Property DeliverCattleAcceptField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Brytenwalda 1.335" : Return 16
                    Case "WARBAND:  Brytenwalda 1.36" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 16
                    Case "WF&S:  Native 1.143  (default)" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139" : Return 16
                    Case "M&B:  Native 1.011  (default)" : Return 16
                End Select
            End Get
        End Property

        Public DeliverCattleSuccess As String
        Public TrainPeasantsAccept As String
    End Structure


End Class
End Namespace

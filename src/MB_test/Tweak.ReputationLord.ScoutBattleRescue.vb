' Maps the current frmMain.modType string to a fixed integer for each of nine settings, with one
' read-only property per setting on this part of Tweak. Each getter reads frmMain.modType when it
' is called and runs a Select Case over thirteen exact strings, so the result follows whatever
' type is set at that moment and nothing is cached. The structure holds no fields, so any
' instance, including a default one, gives the same answers. A mod type missing from a getter's
' list makes that getter return 0, so a newly supported type needs a Case in every property.
Namespace MB_test
Partial Public Class Tweak
    Partial Public Structure _ReputationLord
        ''' <summary>
        ''' Returns 27 for every listed mod type. An unlisted string, including an empty one or
        ''' Nothing, matches no Case, and the Get then ends without a Return, which yields Integer's
        ''' default of 0.
        ''' </summary>
        Public ReadOnly Property BringCattleSuccessField() As Integer
            Get
                ' The match is on the whole string, so spacing counts. The two spaces after the
                ' colon and the two before the parenthesis must be reproduced exactly, or the
                ' lookup falls through to 0.
                Select Case frmMain.modType
                    ' Cases are tested from top to bottom and the first match returns. Since every
                    ' Case in this getter returns the same 27, reordering them changes nothing.
                    Case "WARBAND:  Native 1.143  (default)" : Return 27
                    Case "WARBAND:  Native 1.134" : Return 27
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 27
                    Case "WARBAND:  Brytenwalda 1.332" : Return 27
                    Case "WARBAND:  Custom Commander 1.326" : Return 27
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 27
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 27
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 27
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 27
                    ' Every property in the structure lists these same thirteen strings in the
                    ' same order. Keeping the lists aligned keeps a supported type from reading 0
                    ' for one setting while reading non-zero values for the rest.
                    Case "M&B:  Native 1.011  (default)" : Return 27
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Has the same lookup shape as BringCattleSuccessField, but every listed type gives 44.
        ''' With modType set to the first Case string the getter returns 44, and with any unlisted
        ''' string it returns 0.
        ''' </summary>
        Public ReadOnly Property ScoutAcceptField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 44
                    Case "WARBAND:  Native 1.134" : Return 44
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 44
                    Case "WARBAND:  Brytenwalda 1.332" : Return 44
                    Case "WARBAND:  Custom Commander 1.326" : Return 44
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 44
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 44
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 44
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 44
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 44
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 44
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 44
                    Case "M&B:  Native 1.011  (default)" : Return 44
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 34 for each of the thirteen types. No property reads another, so changing a
        ''' value here affects only this setting.
        ''' </summary>
        Public ReadOnly Property ScoutSuccessField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 34
                    Case "WARBAND:  Native 1.134" : Return 34
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 34
                    Case "WARBAND:  Brytenwalda 1.332" : Return 34
                    Case "WARBAND:  Custom Commander 1.326" : Return 34
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 34
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 34
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 34
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 34
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 34
                    Case "M&B:  Native 1.011  (default)" : Return 34
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every listed type gives 16. Because the result is a plain Integer, 0 is the only sign of
        ''' an unmatched type, so a real setting of 0 added here could not be told apart from an
        ''' unknown mod type.
        ''' </summary>
        Public ReadOnly Property BattleAvoidField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 16
                    Case "WARBAND:  Native 1.134" : Return 16
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 16
                    Case "WARBAND:  Brytenwalda 1.332" : Return 16
                    Case "WARBAND:  Custom Commander 1.326" : Return 16
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 16
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 16
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 16
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 16
                    Case "M&B:  Native 1.011  (default)" : Return 16
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 28 for each listed type, and 0 for any other string.
        ''' </summary>
        Public ReadOnly Property BattleSurrenderOrDieField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 28
                    Case "WARBAND:  Native 1.134" : Return 28
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 28
                    Case "WARBAND:  Brytenwalda 1.332" : Return 28
                    Case "WARBAND:  Custom Commander 1.326" : Return 28
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 28
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 28
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 28
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 28
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 28
                    Case "M&B:  Native 1.011  (default)" : Return 28
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 12, the same number RescueLordFreeField gives. The two are separate lookups, so
        ''' editing one leaves the other at 12.
        ''' </summary>
        Public ReadOnly Property BattleCallOffAttackField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 12
                    Case "WARBAND:  Native 1.134" : Return 12
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 12
                    Case "WARBAND:  Brytenwalda 1.332" : Return 12
                    Case "WARBAND:  Custom Commander 1.326" : Return 12
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 12
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 12
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 12
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 12
                    Case "M&B:  Native 1.011  (default)" : Return 12
                End Select
            End Get
        End Property
        ''' <summary>
        ''' This is the only property whose value depends on which listed type is set. The first
        ''' twelve Cases return 63 and only the last returns 22.
        ''' </summary>
        Public ReadOnly Property BattleAttackFriendField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 63
                    Case "WARBAND:  Native 1.134" : Return 63
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 63
                    Case "WARBAND:  Brytenwalda 1.332" : Return 63
                    Case "WARBAND:  Custom Commander 1.326" : Return 63
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 63
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 63
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 63
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 63
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 63
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 63
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 63
                    ' With frmMain.modType equal to this last string, Select Case passes the
                    ' twelve entries that return 63 and returns 22. A string not in the list still
                    ' returns 0, not 63 or 22.
                    Case "M&B:  Native 1.011  (default)" : Return 22
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 26 for every listed type, and 0 for any other string.
        ''' </summary>
        Public ReadOnly Property RescueLordPrisonerField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 26
                    Case "WARBAND:  Native 1.134" : Return 26
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 26
                    Case "WARBAND:  Brytenwalda 1.332" : Return 26
                    Case "WARBAND:  Custom Commander 1.326" : Return 26
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 26
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 26
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 26
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 26
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 26
                    Case "M&B:  Native 1.011  (default)" : Return 26
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 12 for every listed type. A type added elsewhere but not here would read 0 for
        ''' this setting only.
        ''' </summary>
        Public ReadOnly Property RescueLordFreeField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 12
                    Case "WARBAND:  Native 1.134" : Return 12
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 12
                    Case "WARBAND:  Brytenwalda 1.332" : Return 12
                    Case "WARBAND:  Custom Commander 1.326" : Return 12
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 12
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 12
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 12
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 12
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 12
                    Case "M&B:  Native 1.011  (default)" : Return 12
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Returns 22 for every listed type. This equals what BattleAttackFriendField gives for the
        ''' last Case string, but the two properties are not linked in code.
        ''' </summary>
        Public ReadOnly Property CaptureLordPrisonerField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 22
                    Case "WARBAND:  Native 1.134" : Return 22
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 22
                    Case "WARBAND:  Brytenwalda 1.332" : Return 22
                    Case "WARBAND:  Custom Commander 1.326" : Return 22
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 22
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 22
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 22
                    Case "WF&S:  Native 1.138 - 1.139  (default)" : Return 22
                    ' The final Case of the final property. A string that passes it ends the Get
                    ' with no Return and yields 0, as in every other getter here.
                    Case "M&B:  Native 1.011  (default)" : Return 22
                End Select
            End Get
        End Property

    End Structure
End Class
End Namespace

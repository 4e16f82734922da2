' Supplies one integer per skill, for seven skills from Ironflesh through Power Strike, chosen by
' the mod label currently held in frmMain.modType. Each read-only property reads that label again
' on every access and matches it with a Select Case against the same seventeen labels. Every
' listed label yields 3. Any other label reaches an empty Case Else, so the Get ends without a
' Return and yields 0, the default Integer. The properties share no state besides the label, cache
' nothing and need no particular call order.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _Skills

#Region "Properties"
        ''' <summary>
        ''' Ironflesh value for the current label: 3 for any of the seventeen listed labels, 0 for
        ''' anything else. Nothing is stored in the structure, so an instance of _Skills gives the
        ''' same answer as any other instance.
        ''' </summary>
        ReadOnly Property IronfleshBaseStatField() As Integer
            Get
                ' The label is read at call time, so changing frmMain.modType changes the next
                ' result. Matching is on the whole string, including the two spaces after each
                ' colon and before "(default)". A label with single spaces would miss every case
                ' and give 0.
                Select Case frmMain.modType
                    ' A listed label always maps to 3. For example, the first label returns 3 here
                    ' and also in each of the six properties below.
                    Case "WARBAND:  Native 1.143  (default)" : Return 3
                    Case "WARBAND:  Native 1.134" : Return 3
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 3
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3
                    Case "WARBAND:  Brytenwalda 1.335" : Return 3
                    Case "WARBAND:  Brytenwalda 1.36" : Return 3
                    Case "WARBAND:  Custom Commander 1.326" : Return 3
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3
                    Case "WF&S:  Native 1.143  (default)" : Return 3
                    Case "WF&S:  Native 1.138 - 1.139" : Return 3
                    Case "M&B:  Native 1.011  (default)" : Return 3
                    ' An unlisted or empty label, or a label that differs by one character, falls
                    ' through here with no Return. The Get then returns 0, so callers see 0 rather
                    ' than an error. Any label added to the option list needs a Case line in all
                    ' seven properties, or those properties will give 0 for it.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Leadership value: the same seventeen labels and the same result of 3 as Ironflesh, with
        ''' the same fall-through to 0.
        ''' </summary>
        ReadOnly Property LeadershipBaseStatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3
                    Case "WARBAND:  Native 1.134" : Return 3
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 3
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3
                    Case "WARBAND:  Brytenwalda 1.335" : Return 3
                    Case "WARBAND:  Brytenwalda 1.36" : Return 3
                    Case "WARBAND:  Custom Commander 1.326" : Return 3
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3
                    Case "WF&S:  Native 1.143  (default)" : Return 3
                    Case "WF&S:  Native 1.138 - 1.139" : Return 3
                    Case "M&B:  Native 1.011  (default)" : Return 3
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Looting value. The label list and the results are identical to the other properties, so
        ''' a new label, or a different number for one label, has to be edited in each property
        ''' separately.
        ''' </summary>
        ReadOnly Property LootingBaseStatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3
                    Case "WARBAND:  Native 1.134" : Return 3
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 3
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3
                    Case "WARBAND:  Brytenwalda 1.335" : Return 3
                    Case "WARBAND:  Brytenwalda 1.36" : Return 3
                    Case "WARBAND:  Custom Commander 1.326" : Return 3
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3
                    Case "WF&S:  Native 1.143  (default)" : Return 3
                    Case "WF&S:  Native 1.138 - 1.139" : Return 3
                    Case "M&B:  Native 1.011  (default)" : Return 3
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Pathfinding value: 3 for the seventeen listed labels, and 0 through the empty Case Else
        ''' for any other label.
        ''' </summary>
        ReadOnly Property PathfindingBaseStatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3
                    Case "WARBAND:  Native 1.134" : Return 3
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 3
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3
                    Case "WARBAND:  Brytenwalda 1.335" : Return 3
                    Case "WARBAND:  Brytenwalda 1.36" : Return 3
                    Case "WARBAND:  Custom Commander 1.326" : Return 3
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3
                    Case "WF&S:  Native 1.143  (default)" : Return 3
                    Case "WF&S:  Native 1.138 - 1.139" : Return 3
                    Case "M&B:  Native 1.011  (default)" : Return 3
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Persuasion value. The order of the cases does not affect the result, because each label
        ''' appears only once in the list and every matching case returns 3.
        ''' </summary>
        ReadOnly Property PersuasionBaseStatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3
                    Case "WARBAND:  Native 1.134" : Return 3
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 3
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3
                    Case "WARBAND:  Brytenwalda 1.335" : Return 3
                    Case "WARBAND:  Brytenwalda 1.36" : Return 3
                    Case "WARBAND:  Custom Commander 1.326" : Return 3
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3
                    Case "WF&S:  Native 1.143  (default)" : Return 3
                    Case "WF&S:  Native 1.138 - 1.139" : Return 3
                    Case "M&B:  Native 1.011  (default)" : Return 3
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Power Draw value: 3 for every listed label, and 0 once frmMain.modType holds a label
        ''' outside the list.
        ''' </summary>
        ReadOnly Property PowerDrawBaseStatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3
                    Case "WARBAND:  Native 1.134" : Return 3
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 3
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3
                    Case "WARBAND:  Brytenwalda 1.335" : Return 3
                    Case "WARBAND:  Brytenwalda 1.36" : Return 3
                    Case "WARBAND:  Custom Commander 1.326" : Return 3
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3
                    Case "WF&S:  Native 1.143  (default)" : Return 3
                    Case "WF&S:  Native 1.138 - 1.139" : Return 3
                    Case "M&B:  Native 1.011  (default)" : Return 3
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Power Strike value, the last of the seven. Like the others, it reads only
        ''' frmMain.modType and returns 3 for a listed label.
        ''' </summary>
        ReadOnly Property PowerStrikeBaseStatField() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 3
                    Case "WARBAND:  Native 1.134" : Return 3
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 3
                    Case "WARBAND:  Brytenwalda 1.332" : Return 3
                    Case "WARBAND:  Brytenwalda 1.335" : Return 3
                    Case "WARBAND:  Brytenwalda 1.36" : Return 3
                    Case "WARBAND:  Custom Commander 1.326" : Return 3
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 3
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 3
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 3
                    Case "WF&S:  Native 1.143  (default)" : Return 3
                    Case "WF&S:  Native 1.138 - 1.139" : Return 3
                    Case "M&B:  Native 1.011  (default)" : Return 3
                    ' As in the other properties, this branch is empty, so an unmatched label
                    ' makes Power Strike return 0.
                    Case Else
                End Select
            End Get
        End Property
#End Region

    End Structure

End Class
End Namespace

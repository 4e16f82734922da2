' Maps the selected game and mod, read as a string from frmMain.modType, to fixed integers used by
' the fief income and fief assignment tweaks. _FiefIncome supplies a multiplier, and
' _AssigningFiefs supplies three integers: relation gained, minimum change and maximum change.
' Each property reads frmMain.modType again on every access, so the structures cache nothing and
' always follow the current selection. A selection string that matches no Case leaves the result
' at 0, so a new mod entry must be added to every property here.
Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _FiefIncome
        ''' <summary>
        ''' Gives 20 for most entries, 60 for the four Prophesy of Pendor entries and 10 for
        ''' WF&amp;S Native 1.143. For example, selecting "WARBAND:  Prophesy of Pendor 3.41"
        ''' returns 60.
        ''' </summary>
        ReadOnly Property MultiplierForCalc() As Integer
            Get
                ' An Integer starts at 0 and there is no Case Else, so an unlisted modType returns
                ' 0 rather than raising an error.
                Dim result As Integer

                ' Each Case is compared with modType as a whole string, so spacing must match
                ' exactly, including the two spaces after the colon and before "(default)".
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        result = 20
                    Case "WARBAND:  Native 1.134"
                        result = 20
                    Case "WARBAND:  1257 AD 0.95pre10"
                        result = 20
                    Case "WARBAND:  Brytenwalda 1.332"
                        result = 20
                    Case "WARBAND:  Brytenwalda 1.335"
                        result = 20
                    Case "WARBAND:  Brytenwalda 1.36"
                        result = 20
                    Case "WARBAND:  Custom Commander 1.326"
                        result = 20
                    Case "WARBAND:  Diplomacy 3.3.2"
                        result = 20
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        result = 20
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        result = 20
                    ' The Prophesy of Pendor entries use a multiplier three times the one used by
                    ' Native Warband.
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        result = 60
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        result = 60
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        result = 60
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        result = 60

                    ' The two WF&S entries differ: the 1.143 default uses 10, while 1.138 - 1.139
                    ' uses 20.
                    Case "WF&S:  Native 1.143  (default)"
                        result = 10
                    Case "WF&S:  Native 1.138 - 1.139"
                        result = 20

                    Case "M&B:  Native 1.011  (default)"
                        result = 20

                End Select

                Return result
            End Get
        End Property
    End Structure

    ''' <summary>
    ''' Groups the three integers that fief assignment reads for the current mod, next to string
    ''' fields with matching names.
    ''' </summary>
    Public Structure _AssigningFiefs
        ''' <summary>
        ''' These string fields are separate from the Integer properties below, and nothing in this
        ''' structure reads or writes them.
        ''' </summary>
        Dim RelationGained As String, _
            MinChange As String, _
            MaxChange As String

        ''' <summary>
        ''' For every Warband and WF&amp;S entry, this value is 52 below MinChangeField, except 1257
        ''' AD 0.95pre10, where it is 104 below (425 against 529).
        ''' </summary>
        ReadOnly Property RelationGainedField() As Integer
            Get
                Dim result As Integer

                ' All three properties switch on the same selection string, so a mod added to one
                ' Select Case needs the same string in the other two, or it falls back to 0 there.
                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        result = 429
                    Case "WARBAND:  Native 1.134"
                        result = 406
                    Case "WARBAND:  1257 AD 0.95pre10"
                        result = 425
                    Case "WARBAND:  Brytenwalda 1.332"
                        result = 425
                    Case "WARBAND:  Brytenwalda 1.335"
                        result = 452
                    Case "WARBAND:  Brytenwalda 1.36"
                        result = 452
                    Case "WARBAND:  Custom Commander 1.326"
                        result = 406
                    Case "WARBAND:  Diplomacy 3.3.2"
                        result = 425
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        result = 425
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        result = 425
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        result = 409
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        result = 409
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        result = 409
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        result = 432

                    Case "WF&S:  Native 1.143  (default)"
                        result = 406
                    Case "WF&S:  Native 1.138 - 1.139"
                        result = 406

                    ' -1 marks the setting as absent for this game, which keeps it distinct from
                    ' the 0 returned for an unlisted modType. All three properties use -1 for this
                    ' entry.
                    Case "M&B:  Native 1.011  (default)"
                        ' not in the game before Warband
                        result = -1

                End Select

                Return result
            End Get
        End Property

        ''' <summary>
        ''' Each case returns exactly one less than MaxChangeField, so the two values stay adjacent;
        ''' for Native 1.143 they are 481 and 482. Editing one table without the other breaks that
        ''' pairing.
        ''' </summary>
        ReadOnly Property MinChangeField() As Integer
            Get
                Dim result As Integer

                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        result = 481
                    Case "WARBAND:  Native 1.134"
                        result = 458
                    Case "WARBAND:  1257 AD 0.95pre10"
                        result = 529
                    Case "WARBAND:  Brytenwalda 1.332"
                        result = 477
                    Case "WARBAND:  Brytenwalda 1.335"
                        result = 504
                    Case "WARBAND:  Brytenwalda 1.36"
                        result = 504
                    Case "WARBAND:  Custom Commander 1.326"
                        result = 458
                    Case "WARBAND:  Diplomacy 3.3.2"
                        result = 477
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        result = 477
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        result = 477
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        result = 461
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        result = 461
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        result = 461
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        result = 484

                    Case "WF&S:  Native 1.143  (default)"
                        result = 458
                    Case "WF&S:  Native 1.138 - 1.139"
                        result = 458

                    Case "M&B:  Native 1.011  (default)"
                        ' not in the game before Warband
                        result = -1

                End Select

                ' When no Case matched, result is still 0 here, the same fallback as in
                ' RelationGainedField.
                Return result
            End Get
        End Property

        ''' <summary>
        ''' Every listed entry equals MinChangeField plus one. The property also shares -1 for
        ''' M&amp;B and the 0 fallback for unknown entries.
        ''' </summary>
        ReadOnly Property MaxChangeField() As Integer
            Get
                Dim result As Integer

                Select Case frmMain.modType

                    Case "WARBAND:  Native 1.143  (default)"
                        result = 482
                    Case "WARBAND:  Native 1.134"
                        result = 459
                    Case "WARBAND:  1257 AD 0.95pre10"
                        result = 530
                    Case "WARBAND:  Brytenwalda 1.332"
                        result = 478
                    Case "WARBAND:  Brytenwalda 1.335"
                        result = 505
                    Case "WARBAND:  Brytenwalda 1.36"
                        result = 505
                    Case "WARBAND:  Custom Commander 1.326"
                        result = 459
                    Case "WARBAND:  Diplomacy 3.3.2"
                        result = 478
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        result = 478
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        result = 478
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        result = 462
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        result = 462
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        result = 462
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        result = 485

                    Case "WF&S:  Native 1.143  (default)"
                        result = 459
                    Case "WF&S:  Native 1.138 - 1.139"
                        result = 459

                    ' Keeping -1 here as well means all three properties agree that this game has
                    ' no such setting.
                    Case "M&B:  Native 1.011  (default)"
                        ' not in the game before Warband
                        result = -1

                End Select

                ' Returns 0 when modType matched no Case, like the other properties in this file.
                Return result
            End Get
        End Property
    End Structure

End Class
End Namespace

' Maps the mod label held in frmMain.modType to fixed integer numbers for village and town
' reputation options, with one read-only property per option in the _ReputationVillage and
' _ReputationTown parts of Tweak. Each property reads frmMain.modType again on every call and
' caches nothing, so changing that label changes every returned number at once. In the town
' structure, several String fields sit beside a like-named Integer property ending in Field, but
' nothing here links the two. A label that no Case matches yields 0, because a Get that reaches
' End Get returns the Integer default.
Namespace TweakMB
Partial Public Class Tweak
    Partial Public Structure _ReputationVillage
        ' ************************************************************
        '                 Options - Reputation
        ' ************************************************************

        Public ReadOnly Property DeliverCattleSuccessField As Integer
            Get
                ' This is the only property whose number varies among the listed labels. For
                ' example, the single label in the second Case gives 53, the third Case's label
                ' gives 40 like the first group, and the fourth Case's label gives 50.
                Select Case frmMain.modType
                    ' Labels are compared as whole strings. Each listed text, including the two
                    ' spaces after the colon and before the parenthesized suffix, must match
                    ' frmMain.modType exactly, or the value falls to Case Else.
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41"
                        Return 40
                    Case "WF&S:  Native 1.143  (default)"
                        Return 53
                    Case "WF&S:  Native 1.138 - 1.139"
                        Return 40

                    Case "M&B:  Native 1.011  (default)"
                        Return 50

                    ' Nothing is returned here, so any unlisted label makes the property yield 0.
                    Case Else

                End Select
            End Get
        End Property

        ''' <summary>
        ''' Every one of the seventeen labels named in this file gets 16 here, and only a label
        ''' outside that list yields 0.
        ''' </summary>
        Public ReadOnly Property TrainPeasantsAcceptField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", "M&B:  Native 1.011  (default)"
                        Return 16
                    Case Else

                End Select
            End Get
        End Property

    End Structure
    Partial Public Structure _ReputationTown

        ''' <summary>
        ''' Holds a text value kept beside DeliverWineSuccessField. This structure only declares it
        ''' and never reads or writes it.
        ''' </summary>
        Public DeliverWineSuccess As String

        ''' <summary>
        ''' Returns 75 for all seventeen listed labels and 0 otherwise, so unlike
        ''' DeliverCattleSuccessField it gives the same number for every listed label.
        ''' </summary>
        Public ReadOnly Property DeliverWineSuccessField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", "M&B:  Native 1.011  (default)"
                        Return 75
                    Case Else

                End Select
            End Get
        End Property

        Public NightBanditsSuccess As String

        ''' <summary>
        ''' The Case list is the same seventeen labels used by the other town properties, and all of
        ''' them give 31.
        ''' </summary>
        Public ReadOnly Property NightBanditsSuccessField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", "M&B:  Native 1.011  (default)"
                        Return 31
                    Case Else

                End Select
            End Get
        End Property

        Public LootersSuccess As String

        ''' <summary>
        ''' All seventeen listed labels give 42, and any other label gives 0.
        ''' </summary>
        Public ReadOnly Property LootersSuccessField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", "M&B:  Native 1.011  (default)"
                        Return 42
                    Case Else

                End Select
            End Get
        End Property

        Public TroublesomeBanditsSuccess As String

        ''' <summary>
        ''' All seventeen listed labels give 44, and any other label gives 0.
        ''' </summary>
        Public ReadOnly Property TroublesomeBanditsSuccessField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", "M&B:  Native 1.011  (default)"
                        Return 44
                    Case Else

                End Select
            End Get
        End Property

        Public MoveCattleSuccess As String

        ''' <summary>
        ''' All seventeen listed labels give 46, and any other label gives 0.
        ''' </summary>
        Public ReadOnly Property MoveCattleSuccessField As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)", "WARBAND:  Native 1.134", "WARBAND:  1257 AD 0.95pre10", "WARBAND:  Brytenwalda 1.332", "WARBAND:  Brytenwalda 1.335", "WARBAND:  Brytenwalda 1.36", "WARBAND:  Custom Commander 1.326", "WARBAND:  Diplomacy 3.3.2", "WARBAND:  Floris Mod Pack 2.30", "WARBAND:  Floris Mod Pack 2.40", "WARBAND:  Prophesy of Pendor 3.204", "WARBAND:  Prophesy of Pendor 3.205", "WARBAND:  Prophesy of Pendor 3.3 - 3.301", "WARBAND:  Prophesy of Pendor 3.41", "WF&S:  Native 1.143  (default)", "WF&S:  Native 1.138 - 1.139", "M&B:  Native 1.011  (default)"
                        Return 46
                    Case Else

                End Select
            End Get
        End Property

        ''' <summary>
        ''' These five String fields have no matching Field property in this structure, so no
        ''' per-label number is defined for them here.
        ''' </summary>
        Public KidnappedGirlSuccess As String
        Public EscortCaravanSuccess As String
        Public BuyDrinks As String
        Public BringPeaceAcceptMoney As String
        Public BringPeaceDeclineMoney As String
    End Structure
End Class
End Namespace

Imports System.Math
Namespace TweakMB
Partial Public Class Tweak

    Partial Structure _ReputationTown

        ''' <summary>
        ''' Index of the game data line that holds this reward, chosen by the selected game or mod
        ''' version. All 17 listed versions use 59.
        ''' </summary>
        Public ReadOnly Property KidnappedGirlSuccessField As Integer
            Get
                ' Each Case compares the whole string with =, so modType must match character for
                ' character, including the two spaces after the colon and before "(default)". Any
                ' other text falls through to Return 0.
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return 59
                    Case Is = "WARBAND:  Native 1.134"
                        Return 59
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return 59
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return 59
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        Return 59
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        Return 59
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return 59
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return 59
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return 59
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return 59
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return 59
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return 59
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 59
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        Return 59
                    ' The WF&S and M&B entries return the same value as the Warband entries for
                    ' this reward.
                    Case Is = "WF&S:  Native 1.143  (default)"
                        Return 59
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        Return 59
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return 59
                End Select
                ' Reached for any unlisted version and for a Nothing modType, because Nothing
                ' compares equal only to an empty string and no Case is empty. A newly supported
                ' version must be added to every property in both structures, or those fields
                ' return 0 instead of raising an error.
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Index of the data line for this reward; every listed version uses 77. The version list
        ''' must stay identical to the other properties so no version reads 0 here alone.
        ''' </summary>
        Public ReadOnly Property EscortCaravanSuccessField As Integer
            Get
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return 77
                    Case Is = "WARBAND:  Native 1.134"
                        Return 77
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return 77
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return 77
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        Return 77
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        Return 77
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return 77
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return 77
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return 77
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return 77
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return 77
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return 77
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 77
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        Return 77
                    Case Is = "WF&S:  Native 1.143  (default)"
                        Return 77
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        Return 77
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return 77
                End Select
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Index of the data line for this reward; every listed version uses 16.
        ''' BringPeaceDeclineMoneyField also returns 16 but is a separate property, so either can
        ''' change for one version without touching the other.
        ''' </summary>
        Public ReadOnly Property BuyDrinksField As Integer
            Get
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return 16
                    Case Is = "WARBAND:  Native 1.134"
                        Return 16
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return 16
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return 16
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        Return 16
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        Return 16
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return 16
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return 16
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return 16
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return 16
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return 16
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return 16
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 16
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        Return 16
                    Case Is = "WF&S:  Native 1.143  (default)"
                        Return 16
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        Return 16
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return 16
                End Select
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Index of the data line for accepting money in the peace reward; every listed version
        ''' uses 22, which is 6 more than the decline line at 16.
        ''' </summary>
        Public ReadOnly Property BringPeaceAcceptMoneyField As Integer
            Get
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return 22
                    Case Is = "WARBAND:  Native 1.134"
                        Return 22
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return 22
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return 22
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        Return 22
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        Return 22
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return 22
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return 22
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return 22
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return 22
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return 22
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return 22
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 22
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        Return 22
                    Case Is = "WF&S:  Native 1.143  (default)"
                        Return 22
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        Return 22
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return 22
                End Select
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Index of the data line for declining money in the peace reward; every listed version
        ''' uses 16.
        ''' </summary>
        Public ReadOnly Property BringPeaceDeclineMoneyField As Integer
            Get
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return 16
                    Case Is = "WARBAND:  Native 1.134"
                        Return 16
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return 16
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return 16
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        Return 16
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        Return 16
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return 16
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return 16
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return 16
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return 16
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return 16
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return 16
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 16
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        Return 16
                    Case Is = "WF&S:  Native 1.143  (default)"
                        Return 16
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        Return 16
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return 16
                End Select
                Return 0
            End Get
        End Property

    End Structure


    Partial Structure _ReputationLady
        Dim EscortLadySuccess As String
        Dim RescueLordSuccess As String

        Dim DuelAccept As String
        Dim DuelReject As String
        Dim DuelSuccess As String
        Dim DuelFailed As String

        ''' <summary>
        ''' Index of the data line for this lady reward; every listed version uses 46.
        ''' </summary>
        Public ReadOnly Property EscortLadySuccessField As Integer
            Get
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return 46
                    Case Is = "WARBAND:  Native 1.134"
                        Return 46
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return 46
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return 46
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        Return 46
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        Return 46
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return 46
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return 46
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return 46
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return 46
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return 46
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return 46
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 46
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        Return 46
                    Case Is = "WF&S:  Native 1.143  (default)"
                        Return 46
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        Return 46
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return 46
                End Select
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Index of the data line for this lady reward. Unlike every other property here, the value
        ''' depends on the game: 42 for Warband and WF&amp;S, and 55 for M&amp;B.
        ''' </summary>
        Public ReadOnly Property RescueLordSuccessField As Integer
            Get
                Select Case frmMain.modType
                    Case Is = "WARBAND:  Native 1.143  (default)"
                        Return 42
                    Case Is = "WARBAND:  Native 1.134"
                        Return 42
                    Case Is = "WARBAND:  1257 AD 0.95pre10"
                        Return 42
                    Case Is = "WARBAND:  Brytenwalda 1.332"
                        Return 42
                    Case Is = "WARBAND:  Brytenwalda 1.335"
                        Return 42
                    Case Is = "WARBAND:  Brytenwalda 1.36"
                        Return 42
                    Case Is = "WARBAND:  Custom Commander 1.326"
                        Return 42
                    Case Is = "WARBAND:  Diplomacy 3.3.2"
                        Return 42
                    Case Is = "WARBAND:  Floris Mod Pack 2.30"
                        Return 42
                    Case Is = "WARBAND:  Floris Mod Pack 2.40"
                        Return 42
                    Case Is = "WARBAND:  Prophesy of Pendor 3.204"
                        Return 42
                    Case Is = "WARBAND:  Prophesy of Pendor 3.205"
                        Return 42
                    Case Is = "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        Return 42
                    Case Is = "WARBAND:  Prophesy of Pendor 3.41"
                        Return 42
                    Case Is = "WF&S:  Native 1.143  (default)"
                        Return 42
                    Case Is = "WF&S:  Native 1.138 - 1.139"
                        Return 42
                    Case Is = "M&B:  Native 1.011  (default)"
                        Return 55
                End Select
                Return 0
            End Get
        End Property

    End Structure

End Class
End Namespace

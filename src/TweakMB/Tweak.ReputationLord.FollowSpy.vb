' Supplies seven read-only integer settings on the _ReputationLord structure of Tweak. Each
' setting is chosen by comparing the shared frmMain.modType string against a fixed list of
' seventeen mod labels. Every property reads modType afresh on each call and keeps no state of its
' own, so a change to modType shows up on the next read. Within each property every listed label
' yields the same number, so the list only decides whether a value comes back at all. An unlisted
' label falls through the Select Case, and the property returns 0, the default of an Integer
' result.
Option Strict Off
Option Explicit On

Imports TweakMB.frmMain
Imports VB = Microsoft.VisualBasic
Imports System.Security.Cryptography

Imports System.Math
Imports System.Convert


Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _ReputationLord
        ''' <summary>
        ''' Returns 22 for every one of the seventeen listed mod labels and 0 for any other value of
        ''' modType, because the result variable is never assigned on a miss. SerfsSuccessField
        ''' returns the same 22, so the two properties cannot be told apart by their values alone.
        ''' </summary>
        Public ReadOnly Property DealWithBanditsFailedField() As Integer
            Get
                ' The match is against the whole label text, including the two spaces after the
                ' colon and any text in parentheses. For example, "WARBAND:  Diplomacy 3.3.2"
                ' matches its Case below and gives 22, while "WARBAND: Diplomacy 3.3.2" with one
                ' space matches nothing and gives 0. An empty or Nothing modType also matches none
                ' of the labels.
                Select Case (frmMain.modType)
                    ' This first Case is the WARBAND label marked default, but it gets the same
                    ' value as every other entry, so being the default changes nothing in this
                    ' property.
                    Case "WARBAND:  Native 1.143  (default)"
                        DealWithBanditsFailedField = 22
                    Case "WARBAND:  Native 1.134"
                        DealWithBanditsFailedField = 22
                    Case "WARBAND:  1257 AD 0.95pre10"
                        DealWithBanditsFailedField = 22
                    Case "WARBAND:  Brytenwalda 1.332"
                        DealWithBanditsFailedField = 22
                    Case "WARBAND:  Brytenwalda 1.335"
                        DealWithBanditsFailedField = 22
                    Case "WARBAND:  Brytenwalda 1.36"
                        DealWithBanditsFailedField = 22
                    Case "WARBAND:  Custom Commander 1.326"
                        DealWithBanditsFailedField = 22
                    Case "WARBAND:  Diplomacy 3.3.2"
                        DealWithBanditsFailedField = 22
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        DealWithBanditsFailedField = 22
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        DealWithBanditsFailedField = 22
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        DealWithBanditsFailedField = 22
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        DealWithBanditsFailedField = 22
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        DealWithBanditsFailedField = 22
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        DealWithBanditsFailedField = 22
                    ' The WF&S and M&B labels below have their own prefixes but get the same value
                    ' as the WARBAND labels; a label with any other prefix is not recognised.
                    Case "WF&S:  Native 1.143  (default)"
                        DealWithBanditsFailedField = 22
                    Case "WF&S:  Native 1.138 - 1.139"
                        DealWithBanditsFailedField = 22
                    Case "M&B:  Native 1.011  (default)"
                        DealWithBanditsFailedField = 22
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 32 for each listed label and 0 for an unlisted one. To support a further mod
        ''' label, a Case has to be added here and in each of the other six properties. Adding it to
        ''' only some of them leaves the rest returning 0 for that label.
        ''' </summary>
        Public ReadOnly Property FollowSpyAcceptField() As Integer
            Get
                ' modType is read from frmMain on every access, so two reads of this property can
                ' differ if the selection changes between them.
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)"
                        FollowSpyAcceptField = 32
                    Case "WARBAND:  Native 1.134"
                        FollowSpyAcceptField = 32
                    Case "WARBAND:  1257 AD 0.95pre10"
                        FollowSpyAcceptField = 32
                    Case "WARBAND:  Brytenwalda 1.332"
                        FollowSpyAcceptField = 32
                    Case "WARBAND:  Brytenwalda 1.335"
                        FollowSpyAcceptField = 32
                    Case "WARBAND:  Brytenwalda 1.36"
                        FollowSpyAcceptField = 32
                    Case "WARBAND:  Custom Commander 1.326"
                        FollowSpyAcceptField = 32
                    Case "WARBAND:  Diplomacy 3.3.2"
                        FollowSpyAcceptField = 32
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        FollowSpyAcceptField = 32
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        FollowSpyAcceptField = 32
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        FollowSpyAcceptField = 32
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        FollowSpyAcceptField = 32
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        FollowSpyAcceptField = 32
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        FollowSpyAcceptField = 32
                    Case "WF&S:  Native 1.143  (default)"
                        FollowSpyAcceptField = 32
                    Case "WF&S:  Native 1.138 - 1.139"
                        FollowSpyAcceptField = 32
                    Case "M&B:  Native 1.011  (default)"
                        FollowSpyAcceptField = 32
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 51 for each listed label, the same number that FollowSpyCaptureFacilitatorField
        ''' gives, and 0 for any other label.
        ''' </summary>
        Public ReadOnly Property FollowSpyCaptureSpyField() As Integer
            Get
                ' Cases are tested top to bottom and the first equal label wins. Each label
                ' appears only once, so exactly one assignment runs on a match and none on a miss.
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)"
                        FollowSpyCaptureSpyField = 51
                    Case "WARBAND:  Native 1.134"
                        FollowSpyCaptureSpyField = 51
                    Case "WARBAND:  1257 AD 0.95pre10"
                        FollowSpyCaptureSpyField = 51
                    Case "WARBAND:  Brytenwalda 1.332"
                        FollowSpyCaptureSpyField = 51
                    Case "WARBAND:  Brytenwalda 1.335"
                        FollowSpyCaptureSpyField = 51
                    Case "WARBAND:  Brytenwalda 1.36"
                        FollowSpyCaptureSpyField = 51
                    Case "WARBAND:  Custom Commander 1.326"
                        FollowSpyCaptureSpyField = 51
                    Case "WARBAND:  Diplomacy 3.3.2"
                        FollowSpyCaptureSpyField = 51
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        FollowSpyCaptureSpyField = 51
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        FollowSpyCaptureSpyField = 51
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        FollowSpyCaptureSpyField = 51
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        FollowSpyCaptureSpyField = 51
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        FollowSpyCaptureSpyField = 51
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        FollowSpyCaptureSpyField = 51
                    Case "WF&S:  Native 1.143  (default)"
                        FollowSpyCaptureSpyField = 51
                    Case "WF&S:  Native 1.138 - 1.139"
                        FollowSpyCaptureSpyField = 51
                    ' The M&B Native label is the last Case. With no Case Else after it, any
                    ' modType not listed leaves the result at 0.
                    Case "M&B:  Native 1.011  (default)"
                        FollowSpyCaptureSpyField = 51
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Mirrors FollowSpyCaptureSpyField exactly: the same seventeen labels map to the same 51.
        ''' A caller choosing between the two by value therefore gets identical numbers for every
        ''' recognised mod type.
        ''' </summary>
        Public ReadOnly Property FollowSpyCaptureFacilitatorField() As Integer
            Get
                ' As in the other properties, the text in each Case must equal modType in full; a
                ' label that only starts the same way, such as one with an extra version suffix,
                ' falls through to 0.
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)"
                        FollowSpyCaptureFacilitatorField = 51
                    Case "WARBAND:  Native 1.134"
                        FollowSpyCaptureFacilitatorField = 51
                    Case "WARBAND:  1257 AD 0.95pre10"
                        FollowSpyCaptureFacilitatorField = 51
                    Case "WARBAND:  Brytenwalda 1.332"
                        FollowSpyCaptureFacilitatorField = 51
                    Case "WARBAND:  Brytenwalda 1.335"
                        FollowSpyCaptureFacilitatorField = 51
                    Case "WARBAND:  Brytenwalda 1.36"
                        FollowSpyCaptureFacilitatorField = 51
                    Case "WARBAND:  Custom Commander 1.326"
                        FollowSpyCaptureFacilitatorField = 51
                    Case "WARBAND:  Diplomacy 3.3.2"
                        FollowSpyCaptureFacilitatorField = 51
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        FollowSpyCaptureFacilitatorField = 51
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        FollowSpyCaptureFacilitatorField = 51
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        FollowSpyCaptureFacilitatorField = 51
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        FollowSpyCaptureFacilitatorField = 51
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        FollowSpyCaptureFacilitatorField = 51
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        FollowSpyCaptureFacilitatorField = 51
                    Case "WF&S:  Native 1.143  (default)"
                        FollowSpyCaptureFacilitatorField = 51
                    Case "WF&S:  Native 1.138 - 1.139"
                        FollowSpyCaptureFacilitatorField = 51
                    Case "M&B:  Native 1.011  (default)"
                        FollowSpyCaptureFacilitatorField = 51
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 56 for each listed label and 0 otherwise. Of the seven properties this one gives
        ''' the largest value. Reordering its cases would not change any result, because no two
        ''' labels are equal and each sets the same number.
        ''' </summary>
        Public ReadOnly Property FollowSpyCaptureBothField() As Integer
            Get
                ' The label list here is identical to the one in every other property. If a label
                ' is renamed in one place but not the others, this property and its neighbours
                ' will disagree on whether that mod is recognised.
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)"
                        FollowSpyCaptureBothField = 56
                    Case "WARBAND:  Native 1.134"
                        FollowSpyCaptureBothField = 56
                    Case "WARBAND:  1257 AD 0.95pre10"
                        FollowSpyCaptureBothField = 56
                    Case "WARBAND:  Brytenwalda 1.332"
                        FollowSpyCaptureBothField = 56
                    Case "WARBAND:  Brytenwalda 1.335"
                        FollowSpyCaptureBothField = 56
                    Case "WARBAND:  Brytenwalda 1.36"
                        FollowSpyCaptureBothField = 56
                    Case "WARBAND:  Custom Commander 1.326"
                        FollowSpyCaptureBothField = 56
                    Case "WARBAND:  Diplomacy 3.3.2"
                        FollowSpyCaptureBothField = 56
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        FollowSpyCaptureBothField = 56
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        FollowSpyCaptureBothField = 56
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        FollowSpyCaptureBothField = 56
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        FollowSpyCaptureBothField = 56
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        FollowSpyCaptureBothField = 56
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        FollowSpyCaptureBothField = 56
                    Case "WF&S:  Native 1.143  (default)"
                        FollowSpyCaptureBothField = 56
                    Case "WF&S:  Native 1.138 - 1.139"
                        FollowSpyCaptureBothField = 56
                    Case "M&B:  Native 1.011  (default)"
                        FollowSpyCaptureBothField = 56
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 41 for each listed label and 0 otherwise. Like the others it has no setter, so
        ''' callers cannot override the number for a given mod type.
        ''' </summary>
        Public ReadOnly Property FollowSpyCaptureNeitherField() As Integer
            Get
                ' For example, with modType "WF&S:  Native 1.138 - 1.139" this Select Case reaches
                ' the WF&S range label below and returns 41. With "WF&S:  Native 1.138" alone, no
                ' Case matches and the result is 0.
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)"
                        FollowSpyCaptureNeitherField = 41
                    Case "WARBAND:  Native 1.134"
                        FollowSpyCaptureNeitherField = 41
                    Case "WARBAND:  1257 AD 0.95pre10"
                        FollowSpyCaptureNeitherField = 41
                    Case "WARBAND:  Brytenwalda 1.332"
                        FollowSpyCaptureNeitherField = 41
                    Case "WARBAND:  Brytenwalda 1.335"
                        FollowSpyCaptureNeitherField = 41
                    Case "WARBAND:  Brytenwalda 1.36"
                        FollowSpyCaptureNeitherField = 41
                    Case "WARBAND:  Custom Commander 1.326"
                        FollowSpyCaptureNeitherField = 41
                    Case "WARBAND:  Diplomacy 3.3.2"
                        FollowSpyCaptureNeitherField = 41
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        FollowSpyCaptureNeitherField = 41
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        FollowSpyCaptureNeitherField = 41
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        FollowSpyCaptureNeitherField = 41
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        FollowSpyCaptureNeitherField = 41
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        FollowSpyCaptureNeitherField = 41
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        FollowSpyCaptureNeitherField = 41
                    Case "WF&S:  Native 1.143  (default)"
                        FollowSpyCaptureNeitherField = 41
                    Case "WF&S:  Native 1.138 - 1.139"
                        FollowSpyCaptureNeitherField = 41
                    Case "M&B:  Native 1.011  (default)"
                        FollowSpyCaptureNeitherField = 41
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 22 for each listed label, the same number as DealWithBanditsFailedField, and 0
        ''' when modType names no listed mod.
        ''' </summary>
        Public ReadOnly Property SerfsSuccessField() As Integer
            Get
                ' The comparison is the same plain string equality used throughout, so this
                ' property recognises exactly the same seventeen labels as the other six.
                Select Case (frmMain.modType)
                    Case "WARBAND:  Native 1.143  (default)"
                        SerfsSuccessField = 22
                    Case "WARBAND:  Native 1.134"
                        SerfsSuccessField = 22
                    Case "WARBAND:  1257 AD 0.95pre10"
                        SerfsSuccessField = 22
                    Case "WARBAND:  Brytenwalda 1.332"
                        SerfsSuccessField = 22
                    Case "WARBAND:  Brytenwalda 1.335"
                        SerfsSuccessField = 22
                    Case "WARBAND:  Brytenwalda 1.36"
                        SerfsSuccessField = 22
                    Case "WARBAND:  Custom Commander 1.326"
                        SerfsSuccessField = 22
                    Case "WARBAND:  Diplomacy 3.3.2"
                        SerfsSuccessField = 22
                    Case "WARBAND:  Floris Mod Pack 2.30"
                        SerfsSuccessField = 22
                    Case "WARBAND:  Floris Mod Pack 2.40"
                        SerfsSuccessField = 22
                    Case "WARBAND:  Prophesy of Pendor 3.204"
                        SerfsSuccessField = 22
                    Case "WARBAND:  Prophesy of Pendor 3.205"
                        SerfsSuccessField = 22
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                        SerfsSuccessField = 22
                    Case "WARBAND:  Prophesy of Pendor 3.41"
                        SerfsSuccessField = 22
                    Case "WF&S:  Native 1.143  (default)"
                        SerfsSuccessField = 22
                    Case "WF&S:  Native 1.138 - 1.139"
                        SerfsSuccessField = 22
                    ' The last label gives 22 like the rest, and no Case Else follows. None of the
                    ' listed labels yields 0 in any of the seven properties, so a 0 result from
                    ' any of them shows that modType holds an unrecognised label.
                    Case "M&B:  Native 1.011  (default)"
                        SerfsSuccessField = 22
                End Select
            End Get
        End Property
    End Structure
End Class
End Namespace

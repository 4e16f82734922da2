' Returns a whole number for each of seven improvement buildings, chosen by whichever mod label is
' currently selected. Each property is a read-only getter that reads the shared frmMain.modType
' string on every call and matches it against fixed labels in a Select Case, so nothing is cached
' and the result always follows the current selection. Only the label "WF&S:  Native 1.143
' (default)" gives a building-specific number. Every other listed label gives -1. A label that is
' not listed reaches End Get with no Return, and Visual Basic then yields the default Int32 value
' of 0.
Namespace TweakMB
Partial Public Class Tweak

#Region "Structures"

    Partial Public Structure _ImprovementBuildingsWFS
        ''' <summary>
        ''' The value is read-only and recomputed on every call, so changing frmMain.modType changes
        ''' the answer at once. With the WF&amp;S 1.143 label selected, this returns 648. With any
        ''' of the WARBAND labels, it returns -1.
        ''' </summary>
        Public ReadOnly Property ArmoryBuildTimeField() As Int32
            Get
                ' Each Case tests the whole string for equality under the file's Option Compare
                ' setting, which is binary and case-sensitive by default. The double spaces after
                ' each colon and before "(default)" must therefore match exactly, or the call
                ' drops to Case Else.
                Select Case frmMain.modType
                    ' Calling ToString on a string literal returns the same text, so each Case
                    ' effectively compares against the literal itself.
                    Case "WARBAND:  Native 1.143  (default)".ToString
                        Return -1
                    Case "WARBAND:  Native 1.134".ToString
                        Return -1
                    Case "WARBAND:  1257 AD 0.95pre10".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.335".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.36".ToString
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326".ToString
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2".ToString
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30".ToString
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41".ToString
                        ' The fourteen WARBAND labels above all share one answer, -1, and none of
                        ' them has a building-specific value here.
                        Return -1
#Region "1.143"
                    ' This is the only label in this property that yields a real number. The other
                    ' WF&S label and the M&B label below still return -1.
                    Case "WF&S:  Native 1.143  (default)".ToString
                        Return 648
#End Region
#Region "1.138 - 1.139"
                    ' This older WF&S label has its own Case but returns -1. The 1.143 value does
                    ' not carry over to it.
                    Case "WF&S:  Native 1.138 - 1.139".ToString
                        Return -1
#End Region
#Region "1.011"
                    ' The M&B label is matched like the others and also returns -1.
                    Case "M&B:  Native 1.011  (default)".ToString
                        Return -1
#End Region
                    ' No statement follows Case Else, so an unlisted label leaves the getter
                    ' without a Return and the property yields 0 rather than -1. A caller that
                    ' tests only for -1 cannot tell such a label from a real value of 0. Adding a
                    ' new mod label therefore means adding a Case to all seven properties here.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This uses the same label list and layout as ArmoryBuildTimeField. Only the WF&amp;S
        ''' 1.143 result differs.
        ''' </summary>
        Public ReadOnly Property WaterSupplyBuildTimeField() As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)".ToString
                        Return -1
                    Case "WARBAND:  Native 1.134".ToString
                        Return -1
                    Case "WARBAND:  1257 AD 0.95pre10".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.335".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.36".ToString
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326".ToString
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2".ToString
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30".ToString
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41".ToString
                        Return -1
#Region "1.143"
                    Case "WF&S:  Native 1.143  (default)".ToString
                        ' 653 is 648 + 5. From Armory through SafeHouse, the WF&S 1.143 results
                        ' climb in steps of 5: 648, 653, 658, 663, 668, 673.
                        Return 653
#End Region
#Region "1.138 - 1.139"
                    Case "WF&S:  Native 1.138 - 1.139".ToString
                        Return -1
#End Region
#Region "1.011"
                    Case "M&B:  Native 1.011  (default)".ToString
                        Return -1
#End Region
                    ' An unlisted label ends here without a Return and yields 0, as in the other
                    ' six properties.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The third property in the same pattern. Its WF&amp;S 1.143 result continues the step of
        ''' 5 after WaterSupplyBuildTimeField.
        ''' </summary>
        Public ReadOnly Property AcademyBuildTimeField() As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)".ToString
                        Return -1
                    Case "WARBAND:  Native 1.134".ToString
                        Return -1
                    Case "WARBAND:  1257 AD 0.95pre10".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.335".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.36".ToString
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326".ToString
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2".ToString
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30".ToString
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41".ToString
                        Return -1
#Region "1.143"
                    Case "WF&S:  Native 1.143  (default)".ToString
                        ' 658 is 653 + 5, one step above WaterSupplyBuildTimeField's value.
                        Return 658
#End Region
#Region "1.138 - 1.139"
                    Case "WF&S:  Native 1.138 - 1.139".ToString
                        Return -1
#End Region
#Region "1.011"
                    Case "M&B:  Native 1.011  (default)".ToString
                        Return -1
#End Region
                    ' This is the same fall-through as the other properties, giving 0 for any
                    ' label not matched above.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The fourth property in the pattern. The label set is identical, so any label added
        ''' elsewhere must also be added here to avoid the 0 result.
        ''' </summary>
        Public ReadOnly Property MerchantGuildBuildTimeField() As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)".ToString
                        Return -1
                    Case "WARBAND:  Native 1.134".ToString
                        Return -1
                    Case "WARBAND:  1257 AD 0.95pre10".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.335".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.36".ToString
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326".ToString
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2".ToString
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30".ToString
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41".ToString
                        Return -1
#Region "1.143"
                    Case "WF&S:  Native 1.143  (default)".ToString
                        ' 663 is 658 + 5, continuing the sequence from AcademyBuildTimeField.
                        Return 663
#End Region
#Region "1.138 - 1.139"
                    Case "WF&S:  Native 1.138 - 1.139".ToString
                        Return -1
#End Region
#Region "1.011"
                    Case "M&B:  Native 1.011  (default)".ToString
                        Return -1
#End Region
                    ' An unmatched label falls through here and the getter yields 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The fifth property in the pattern. It reads frmMain.modType afresh like the others and
        ''' keeps no state of its own.
        ''' </summary>
        Public ReadOnly Property FortificationsBuildTimeField() As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)".ToString
                        Return -1
                    Case "WARBAND:  Native 1.134".ToString
                        Return -1
                    Case "WARBAND:  1257 AD 0.95pre10".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.335".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.36".ToString
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326".ToString
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2".ToString
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30".ToString
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41".ToString
                        Return -1
#Region "1.143"
                    Case "WF&S:  Native 1.143  (default)".ToString
                        ' 668 is 663 + 5, the fifth value in the step-of-5 run.
                        Return 668
#End Region
#Region "1.138 - 1.139"
                    Case "WF&S:  Native 1.138 - 1.139".ToString
                        Return -1
#End Region
#Region "1.011"
                    Case "M&B:  Native 1.011  (default)".ToString
                        Return -1
#End Region
                    ' A label not matched above leaves this getter with the default Int32 value of
                    ' 0.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' The sixth property in the pattern and the last one whose WF&amp;S 1.143 value follows
        ''' the step of 5.
        ''' </summary>
        Public ReadOnly Property SafeHouseBuildTimeField() As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)".ToString
                        Return -1
                    Case "WARBAND:  Native 1.134".ToString
                        Return -1
                    Case "WARBAND:  1257 AD 0.95pre10".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.335".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.36".ToString
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326".ToString
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2".ToString
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30".ToString
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41".ToString
                        Return -1
#Region "1.143"
                    Case "WF&S:  Native 1.143  (default)".ToString
                        ' 673 is 668 + 5, which ends the evenly spaced run that began at 648.
                        Return 673
#End Region
#Region "1.138 - 1.139"
                    Case "WF&S:  Native 1.138 - 1.139".ToString
                        Return -1
#End Region
#Region "1.011"
                    Case "M&B:  Native 1.011  (default)".ToString
                        Return -1
#End Region
                    ' An unlisted label falls through here and yields 0, not -1.
                    Case Else
                End Select
            End Get
        End Property

        ''' <summary>
        ''' This is the final property. Its labels and -1 results match the other six, but its
        ''' WF&amp;S 1.143 value does not continue the step of 5.
        ''' </summary>
        Public ReadOnly Property MillBuildTimeField() As Int32
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)".ToString
                        Return -1
                    Case "WARBAND:  Native 1.134".ToString
                        Return -1
                    Case "WARBAND:  1257 AD 0.95pre10".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.332".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.335".ToString
                        Return -1
                    Case "WARBAND:  Brytenwalda 1.36".ToString
                        Return -1
                    Case "WARBAND:  Custom Commander 1.326".ToString
                        Return -1
                    Case "WARBAND:  Diplomacy 3.3.2".ToString
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.30".ToString
                        Return -1
                    Case "WARBAND:  Floris Mod Pack 2.40".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.204".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.205".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301".ToString
                        Return -1
                    Case "WARBAND:  Prophesy of Pendor 3.41".ToString
                        Return -1
#Region "1.143"
                    Case "WF&S:  Native 1.143  (default)".ToString
                        ' After SafeHouseBuildTimeField's 673, this jumps to 723, which is 50
                        ' higher rather than 5. The run of seven values is not evenly spaced at
                        ' its end.
                        Return 723
#End Region
#Region "1.138 - 1.139"
                    Case "WF&S:  Native 1.138 - 1.139".ToString
                        Return -1
#End Region
#Region "1.011"
                    Case "M&B:  Native 1.011  (default)".ToString
                        Return -1
#End Region
                    ' As in every property here, a label with no matching Case ends the getter
                    ' without a Return, so the result is 0.
                    Case Else
                End Select
            End Get
        End Property

    End Structure 'ImprovementBuildingsWFS

#End Region 'Structures

End Class 'Tweak
End Namespace

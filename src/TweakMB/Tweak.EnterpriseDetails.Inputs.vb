' Maps the currently selected game or mod, read from the shared frmMain.modType string, to one
' integer per enterprise input: tannery, wine press, oil press, ironworks and three weavery
' variants. Each property is read-only and stores nothing in the structure. Every read re-runs its
' Select Case on the current modType, so the result follows that selection as soon as it changes,
' and it must be set before any property is read. All seven properties recognise the same
' seventeen labels, return -1 for the M&B Native 1.011 label, and return 0 for any label they do
' not list.
Option Strict On
Imports Microsoft.VisualBasic


Namespace TweakMB
Partial Public Class Tweak
    Partial Public Structure _EnterpriseDetails

        ''' <summary>
        ''' Tannery value for the selected label. For example, "WARBAND:  Native 1.143  (default)"
        ''' matches the first Case and returns 541, while "WARBAND:  Native 1.134" returns 516,
        ''' which is 25 lower.
        ''' </summary>
        Public ReadOnly Property TanneryInputField() As Integer
            Get
                ' The label is read again on every Get rather than cached, so two reads can differ
                ' if the selection changes between them.
                Dim strID As String = frmMain.modType
                ' Each Case compares the whole string, so a label must match exactly, including
                ' the double space after the colon and before "(default)". A trimmed or reworded
                ' label matches no Case.
                Select Case strID
                    Case "WARBAND:  Native 1.143  (default)" : Return 541 '1.143 default
                    Case "WARBAND:  Native 1.134" : Return 516
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 516
                    Case "WARBAND:  Brytenwalda 1.332" : Return 571
                    ' Brytenwalda 1.335 and 1.36 return the same value as each other in all seven
                    ' properties, while Brytenwalda 1.332 returns a different one.
                    Case "WARBAND:  Brytenwalda 1.335" : Return 681
                    Case "WARBAND:  Brytenwalda 1.36" : Return 681
                    ' Several labels share one value here and in every following property, but
                    ' each has its own Case, so any one of them can be given a different value
                    ' without affecting the rest.
                    Case "WARBAND:  Custom Commander 1.326" : Return 516
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 516
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 516
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 516
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 521
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 521
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 521
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 546
                    Case "WF&S:  Native 1.143  (default)" : Return 516
                    Case "WF&S:  Native 1.138 - 1.139" : Return 516
                    ' The M&B Native 1.011 label returns -1 here and in every other property, and
                    ' it is the only negative result. If no Case matches, control leaves the
                    ' Select without a Return and the getter yields Integer's default of 0, so 0
                    ' and -1 are distinct outcomes.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Wine press value. Unlike the other six properties, Native 1.143 and Native 1.134 both
        ''' give 271 here, and all four Prophesy of Pendor labels share 276, including 3.41.
        ''' </summary>
        Public ReadOnly Property WinePressInputField() As Integer
            Get
                Dim strID As String = frmMain.modType
                Select Case strID
                    Case "WARBAND:  Native 1.143  (default)" : Return 271 '1.143 default
                    Case "WARBAND:  Native 1.134" : Return 271
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 271
                    Case "WARBAND:  Brytenwalda 1.332" : Return 326
                    Case "WARBAND:  Brytenwalda 1.335" : Return 351
                    Case "WARBAND:  Brytenwalda 1.36" : Return 351
                    Case "WARBAND:  Custom Commander 1.326" : Return 271
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 271
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 271
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 271
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 276
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 276
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 276
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 276
                    Case "WF&S:  Native 1.143  (default)" : Return 271
                    Case "WF&S:  Native 1.138 - 1.139" : Return 271
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Oil press value, following the usual offsets. Native 1.143 gives 951, which is 25 above
        ''' the 926 shared by the 1.134-level labels. Prophesy 3.204 to 3.301 give 931, which is 5
        ''' above that base, and Prophesy 3.41 gives 956, which is 30 above it.
        ''' </summary>
        Public ReadOnly Property OilPressInputField() As Integer
            Get
                Dim strID As String = frmMain.modType
                Select Case strID
                    Case "WARBAND:  Native 1.143  (default)" : Return 951 '1.143 default
                    Case "WARBAND:  Native 1.134" : Return 926
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 926
                    Case "WARBAND:  Brytenwalda 1.332" : Return 981
                    Case "WARBAND:  Brytenwalda 1.335" : Return 1141
                    Case "WARBAND:  Brytenwalda 1.36" : Return 1141
                    Case "WARBAND:  Custom Commander 1.326" : Return 926
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 926
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 926
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 926
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 931
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 931
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 931
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 956
                    Case "WF&S:  Native 1.143  (default)" : Return 926
                    Case "WF&S:  Native 1.138 - 1.139" : Return 926
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Ironworks value, with the same offsets from a base of 846. Native 1.143 gives 871 (+25),
        ''' Prophesy 3.204 to 3.301 give 851 (+5) and Prophesy 3.41 gives 876 (+30). Brytenwalda
        ''' 1.335 and 1.36 give 1061.
        ''' </summary>
        Public ReadOnly Property IronworksInputField() As Integer
            Get
                Dim strID As String = frmMain.modType
                Select Case strID
                    Case "WARBAND:  Native 1.143  (default)" : Return 871 '1.143 default
                    Case "WARBAND:  Native 1.134" : Return 846
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 846
                    Case "WARBAND:  Brytenwalda 1.332" : Return 901
                    Case "WARBAND:  Brytenwalda 1.335" : Return 1061
                    Case "WARBAND:  Brytenwalda 1.36" : Return 1061
                    Case "WARBAND:  Custom Commander 1.326" : Return 846
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 846
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 846
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 846
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 851
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 851
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 851
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 876
                    Case "WF&S:  Native 1.143  (default)" : Return 846
                    Case "WF&S:  Native 1.138 - 1.139" : Return 846
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Velvet weavery value, which is the highest of the seven properties for every matched
        ''' label. The base is 1016, Native 1.143 gives 1041 and Brytenwalda 1.335 and 1.36 give
        ''' 1231.
        ''' </summary>
        Public ReadOnly Property WeaveryVelvetInputField() As Integer
            Get
                Dim strID As String = frmMain.modType
                Select Case strID
                    Case "WARBAND:  Native 1.143  (default)" : Return 1041 '1.143 default
                    Case "WARBAND:  Native 1.134" : Return 1016
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 1016
                    Case "WARBAND:  Brytenwalda 1.332" : Return 1071
                    Case "WARBAND:  Brytenwalda 1.335" : Return 1231
                    Case "WARBAND:  Brytenwalda 1.36" : Return 1231
                    Case "WARBAND:  Custom Commander 1.326" : Return 1016
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 1016
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 1016
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 1016
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 1021
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 1021
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 1021
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 1046
                    Case "WF&S:  Native 1.143  (default)" : Return 1016
                    Case "WF&S:  Native 1.138 - 1.139" : Return 1016
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Wool weavery value, with the same shape as the other two weavery properties. The base is
        ''' 666, Native 1.143 gives 691, Prophesy 3.41 gives 696 and Brytenwalda 1.332 gives 721.
        ''' </summary>
        Public ReadOnly Property WeaveryWoolInputField() As Integer
            Get
                Dim strID As String = frmMain.modType
                Select Case strID
                    Case "WARBAND:  Native 1.143  (default)" : Return 691 '1.143 default
                    Case "WARBAND:  Native 1.134" : Return 666
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 666
                    Case "WARBAND:  Brytenwalda 1.332" : Return 721
                    Case "WARBAND:  Brytenwalda 1.335" : Return 831
                    Case "WARBAND:  Brytenwalda 1.36" : Return 831
                    Case "WARBAND:  Custom Commander 1.326" : Return 666
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 666
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 666
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 666
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 671
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 671
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 671
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 696
                    Case "WF&S:  Native 1.143  (default)" : Return 666
                    Case "WF&S:  Native 1.138 - 1.139" : Return 666
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property
        ''' <summary>
        ''' Linen weavery value. For example, "WF&amp;S:  Native 1.143  (default)" returns 756, the
        ''' same as Warband Native 1.134 and not the 781 returned for Warband Native 1.143. The two
        ''' "Native 1.143" labels are therefore not interchangeable in this or any other property.
        ''' </summary>
        Public ReadOnly Property WeaveryLinenInputField() As Integer
            Get
                Dim strID As String = frmMain.modType
                Select Case strID
                    Case "WARBAND:  Native 1.143  (default)" : Return 781 '1.143 default
                    Case "WARBAND:  Native 1.134" : Return 756
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 756
                    Case "WARBAND:  Brytenwalda 1.332" : Return 811
                    Case "WARBAND:  Brytenwalda 1.335" : Return 921
                    Case "WARBAND:  Brytenwalda 1.36" : Return 921
                    Case "WARBAND:  Custom Commander 1.326" : Return 756
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 756
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 756
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 756
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 761
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 761
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 761
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 786
                    Case "WF&S:  Native 1.143  (default)" : Return 756
                    Case "WF&S:  Native 1.138 - 1.139" : Return 756
                    ' A label added to the list must also get a Case in each of the other six
                    ' properties; a property that lacks it returns 0 for that label.
                    Case "M&B:  Native 1.011  (default)" : Return -1
                End Select
            End Get
        End Property

    End Structure
End Class
End Namespace

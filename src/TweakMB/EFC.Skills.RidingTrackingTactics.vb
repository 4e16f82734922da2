' Maps the label held in frmMain.modType to an integer for each of seven skill properties, so
' callers get one number per skill that depends on the currently selected label. Each property is
' a read-only getter in the partial structure _Skills, nested in the partial class EFC. None of
' them stores state: every read looks at frmMain.modType afresh, so a change to that field shows
' up on the next read and no call order is needed. In every property the same seventeen labels
' return 5, while any other value, Nothing included, leaves the getter without a Return and so
' yields Integer's default of 0.
Namespace TweakMB
Partial Public Class EFC

    Partial Public Structure _Skills

        ''' <summary>
        ''' The getter has no Case Else and no Return after End Select, so VB hands back 0 for an
        ''' unmatched label. For example, a label that differs from a listed one by a single missing
        ''' space falls through to 0, while the exact listed label gives 5.
        ''' </summary>
        Public ReadOnly Property skl_athletics() As Integer
            Get
                ' Matching is on the whole string, so the two spaces after each colon and before
                ' the parenthesised suffix must be present exactly as written; a label built with
                ' single spaces would match no row here.
                Select Case frmMain.modType
                    ' Each row holds its own literal, so a label added to one property has to be
                    ' repeated in the other six to keep the properties agreeing. At present every
                    ' property carries the same seventeen labels with the same value.
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Brytenwalda 1.335" : Return 5
                    Case "WARBAND:  Brytenwalda 1.36" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 5
                    Case "WF&S:  Native 1.143  (default)" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139" : Return 5
                    ' This is the last listed label. A value not matched by any row above leaves
                    ' Select Case with no branch taken, and the getter then ends returning 0.
                    Case "M&B:  Native 1.011  (default)" : Return 5
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Same lookup as skl_athletics, with an identical label list and result, so for any given
        ''' modType the two properties always return the same number.
        ''' </summary>
        Public ReadOnly Property skl_riding() As Integer
            Get
                ' The label is read through frmMain rather than from a field of this structure, so
                ' the result does not depend on which _Skills instance is used; two copies of the
                ' structure read the same label and agree.
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Brytenwalda 1.335" : Return 5
                    Case "WARBAND:  Brytenwalda 1.36" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 5
                    Case "WF&S:  Native 1.143  (default)" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139" : Return 5
                    Case "M&B:  Native 1.011  (default)" : Return 5
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Returns 5 for every listed label and 0 otherwise, matching the other six properties row
        ''' for row. A per-label difference for this skill alone would come from changing the Return
        ''' value on just that row.
        ''' </summary>
        Public ReadOnly Property skl_horse_archery() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Brytenwalda 1.335" : Return 5
                    Case "WARBAND:  Brytenwalda 1.36" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 5
                    Case "WF&S:  Native 1.143  (default)" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139" : Return 5
                    Case "M&B:  Native 1.011  (default)" : Return 5
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Like the others, this is evaluated on every read with no caching, so the value reflects
        ''' whatever frmMain.modType holds at the moment of the read.
        ''' </summary>
        Public ReadOnly Property skl_looting() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Brytenwalda 1.335" : Return 5
                    Case "WARBAND:  Brytenwalda 1.36" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 5
                    Case "WF&S:  Native 1.143  (default)" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139" : Return 5
                    Case "M&B:  Native 1.011  (default)" : Return 5
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Case order makes no difference here because the seventeen labels are distinct and each
        ''' returns the same value; Select Case stops at the first matching row.
        ''' </summary>
        Public ReadOnly Property skl_trainer() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Brytenwalda 1.335" : Return 5
                    Case "WARBAND:  Brytenwalda 1.36" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 5
                    Case "WF&S:  Native 1.143  (default)" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139" : Return 5
                    Case "M&B:  Native 1.011  (default)" : Return 5
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Read-only with no setter, so the value can change only by editing these rows or by
        ''' changing frmMain.modType.
        ''' </summary>
        Public ReadOnly Property skl_tracking() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Brytenwalda 1.335" : Return 5
                    Case "WARBAND:  Brytenwalda 1.36" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 5
                    Case "WF&S:  Native 1.143  (default)" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139" : Return 5
                    Case "M&B:  Native 1.011  (default)" : Return 5
                End Select
            End Get
        End Property

        ''' <summary>
        ''' Last of the seven skill lookups in this structure; like the rest, it yields 5 for a
        ''' listed label and 0 for any other.
        ''' </summary>
        Public ReadOnly Property skl_tactics() As Integer
            Get
                Select Case frmMain.modType
                    Case "WARBAND:  Native 1.143  (default)" : Return 5
                    Case "WARBAND:  Native 1.134" : Return 5
                    Case "WARBAND:  1257 AD 0.95pre10" : Return 5
                    Case "WARBAND:  Brytenwalda 1.332" : Return 5
                    Case "WARBAND:  Brytenwalda 1.335" : Return 5
                    Case "WARBAND:  Brytenwalda 1.36" : Return 5
                    Case "WARBAND:  Custom Commander 1.326" : Return 5
                    Case "WARBAND:  Diplomacy 3.3.2" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.30" : Return 5
                    Case "WARBAND:  Floris Mod Pack 2.40" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.204" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.205" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301" : Return 5
                    Case "WARBAND:  Prophesy of Pendor 3.41" : Return 5
                    Case "WF&S:  Native 1.143  (default)" : Return 5
                    Case "WF&S:  Native 1.138 - 1.139" : Return 5
                    ' Rows with the "(default)" suffix are ordinary cases: nothing here selects
                    ' them when modType is unset, so an unset or unmatched label still returns 0
                    ' rather than a default row's value.
                    Case "M&B:  Native 1.011  (default)" : Return 5
                End Select
            End Get
        End Property

    End Structure

End Class
End Namespace

Namespace TweakMB
Partial Public Class Tweak

    Partial Public Structure _Skills

        ''' <summary>
        ''' Each property in this structure maps the selected game or mod label to the value for one
        ''' skill. All seven share the same label list in the same order. A label added or renamed
        ''' in one property should be changed in all of them, or the others fall back to 0 for it.
        ''' </summary>
        Public ReadOnly Property EngineerField() As Integer
            Get
                ' modType is read on every access and nothing is cached, so the result follows
                ' whatever label is selected at the moment the property is read.
                Select Case frmMain.modType
                ' Labels must match modType exactly, including the two spaces after the colon and
                ' the two spaces before "(default)". A label that differs only in spacing falls
                ' through to Case Else.
                Case "WARBAND:  Native 1.143  (default)"
                    Return 4

                Case "WARBAND:  Native 1.134"
                    Return 4

                Case "WARBAND:  1257 AD 0.95pre10"
                    Return 4


                Case "WARBAND:  Brytenwalda 1.332"
                    Return 4

                Case "WARBAND:  Brytenwalda 1.335"
                    Return 4

                Case "WARBAND:  Brytenwalda 1.36"
                    Return 4

                Case "WARBAND:  Custom Commander 1.326"
                    Return 4

                Case "WARBAND:  Diplomacy 3.3.2"
                    Return 4

                Case "WARBAND:  Floris Mod Pack 2.30"
                    Return 4

                Case "WARBAND:  Floris Mod Pack 2.40"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.204"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.205"
                    Return 4

                ' This single label covers a version range, so both versions get the same value.
                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.41"
                    Return 4



                ' WF&S labels reuse version text that also appears under WARBAND, such as Native
                ' 1.143. Only the prefix tells them apart, so the prefix must stay part of the
                ' match.
                Case "WF&S:  Native 1.143  (default)"
                    Return 4

                Case "WF&S:  Native 1.138 - 1.139"
                    Return 4


                Case "M&B:  Native 1.011  (default)"
                    Return 4

                ' Nothing is returned here, so the getter reaches End Get and yields the Integer
                ' default, 0. A modType of Nothing or an empty string matches no label and also
                ' ends here. Every listed label gives 4, so 0 here always means the label was not
                ' recognised.
                Case Else

            End Select

        End Get

        End Property


        'FirstAidField
        Public ReadOnly Property FirstAidField() As Integer
            Get
                ' Same label list as EngineerField. Every listed label gives 4.
                Select Case frmMain.modType
                Case "WARBAND:  Native 1.143  (default)"
                    Return 4

                Case "WARBAND:  Native 1.134"
                    Return 4

                Case "WARBAND:  1257 AD 0.95pre10"
                    Return 4


                Case "WARBAND:  Brytenwalda 1.332"
                    Return 4

                Case "WARBAND:  Brytenwalda 1.335"
                    Return 4

                Case "WARBAND:  Brytenwalda 1.36"
                    Return 4

                Case "WARBAND:  Custom Commander 1.326"
                    Return 4

                Case "WARBAND:  Diplomacy 3.3.2"
                    Return 4

                Case "WARBAND:  Floris Mod Pack 2.30"
                    Return 4

                Case "WARBAND:  Floris Mod Pack 2.40"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.204"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.205"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.41"
                    Return 4



                Case "WF&S:  Native 1.143  (default)"
                    Return 4

                Case "WF&S:  Native 1.138 - 1.139"
                    Return 4


                Case "M&B:  Native 1.011  (default)"
                    Return 4

                ' As in EngineerField, an unlisted label yields 0.
                Case Else

            End Select

        End Get

        End Property

        'HorseArcheryField
        Public ReadOnly Property HorseArcheryField() As Integer
            Get
                ' Same label list as EngineerField. Every listed label gives 4.
                Select Case frmMain.modType
                Case "WARBAND:  Native 1.143  (default)"
                    Return 4

                Case "WARBAND:  Native 1.134"
                    Return 4

                Case "WARBAND:  1257 AD 0.95pre10"
                    Return 4


                Case "WARBAND:  Brytenwalda 1.332"
                    Return 4

                Case "WARBAND:  Brytenwalda 1.335"
                    Return 4

                Case "WARBAND:  Brytenwalda 1.36"
                    Return 4

                Case "WARBAND:  Custom Commander 1.326"
                    Return 4

                Case "WARBAND:  Diplomacy 3.3.2"
                    Return 4

                Case "WARBAND:  Floris Mod Pack 2.30"
                    Return 4

                Case "WARBAND:  Floris Mod Pack 2.40"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.204"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.205"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.41"
                    Return 4



                Case "WF&S:  Native 1.143  (default)"
                    Return 4

                Case "WF&S:  Native 1.138 - 1.139"
                    Return 4


                Case "M&B:  Native 1.011  (default)"
                    Return 4

                ' As in EngineerField, an unlisted label yields 0.
                Case Else

            End Select

        End Get
        End Property

        'InventoryManagementField
        Public ReadOnly Property InventoryManagementField() As Integer
            Get
                ' Same label list as EngineerField. Every listed label gives 4.
                Select Case frmMain.modType
                Case "WARBAND:  Native 1.143  (default)"
                    Return 4

                Case "WARBAND:  Native 1.134"
                    Return 4

                Case "WARBAND:  1257 AD 0.95pre10"
                    Return 4


                Case "WARBAND:  Brytenwalda 1.332"
                    Return 4

                Case "WARBAND:  Brytenwalda 1.335"
                    Return 4

                Case "WARBAND:  Brytenwalda 1.36"
                    Return 4

                Case "WARBAND:  Custom Commander 1.326"
                    Return 4

                Case "WARBAND:  Diplomacy 3.3.2"
                    Return 4

                Case "WARBAND:  Floris Mod Pack 2.30"
                    Return 4

                Case "WARBAND:  Floris Mod Pack 2.40"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.204"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.205"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.41"
                    Return 4



                Case "WF&S:  Native 1.143  (default)"
                    Return 4

                Case "WF&S:  Native 1.138 - 1.139"
                    Return 4


                Case "M&B:  Native 1.011  (default)"
                    Return 4

                ' As in EngineerField, an unlisted label yields 0.
                Case Else

            End Select

        End Get
        End Property

        'Ironflesh
        Public ReadOnly Property IronfleshField() As Integer
            Get
                ' Same label list as EngineerField. Every listed label gives 4.
                Select Case frmMain.modType
                Case "WARBAND:  Native 1.143  (default)"
                    Return 4

                Case "WARBAND:  Native 1.134"
                    Return 4

                Case "WARBAND:  1257 AD 0.95pre10"
                    Return 4


                Case "WARBAND:  Brytenwalda 1.332"
                    Return 4

                Case "WARBAND:  Brytenwalda 1.335"
                    Return 4

                Case "WARBAND:  Brytenwalda 1.36"
                    Return 4

                Case "WARBAND:  Custom Commander 1.326"
                    Return 4

                Case "WARBAND:  Diplomacy 3.3.2"
                    Return 4

                Case "WARBAND:  Floris Mod Pack 2.30"
                    Return 4

                Case "WARBAND:  Floris Mod Pack 2.40"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.204"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.205"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.41"
                    Return 4



                Case "WF&S:  Native 1.143  (default)"
                    Return 4

                Case "WF&S:  Native 1.138 - 1.139"
                    Return 4


                Case "M&B:  Native 1.011  (default)"
                    Return 4

                ' As in EngineerField, an unlisted label yields 0.
                Case Else

            End Select

        End Get
        End Property

        'Leadership
        Public ReadOnly Property LeadershipField() As Integer
            Get
                ' Same label list as EngineerField. Every listed label gives 4.
                Select Case frmMain.modType
                Case "WARBAND:  Native 1.143  (default)"
                    Return 4

                Case "WARBAND:  Native 1.134"
                    Return 4

                Case "WARBAND:  1257 AD 0.95pre10"
                    Return 4


                Case "WARBAND:  Brytenwalda 1.332"
                    Return 4

                Case "WARBAND:  Brytenwalda 1.335"
                    Return 4

                Case "WARBAND:  Brytenwalda 1.36"
                    Return 4

                Case "WARBAND:  Custom Commander 1.326"
                    Return 4

                Case "WARBAND:  Diplomacy 3.3.2"
                    Return 4

                Case "WARBAND:  Floris Mod Pack 2.30"
                    Return 4

                Case "WARBAND:  Floris Mod Pack 2.40"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.204"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.205"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.41"
                    Return 4



                Case "WF&S:  Native 1.143  (default)"
                    Return 4

                Case "WF&S:  Native 1.138 - 1.139"
                    Return 4


                Case "M&B:  Native 1.011  (default)"
                    Return 4

                ' As in EngineerField, an unlisted label yields 0.
                Case Else

            End Select

        End Get
        End Property


        'Looting
        Public ReadOnly Property LootingField() As Integer
            Get
                ' Same label list as EngineerField. Every listed label gives 4.
                Select Case frmMain.modType
                Case "WARBAND:  Native 1.143  (default)"
                    Return 4

                Case "WARBAND:  Native 1.134"
                    Return 4

                Case "WARBAND:  1257 AD 0.95pre10"
                    Return 4


                Case "WARBAND:  Brytenwalda 1.332"
                    Return 4

                Case "WARBAND:  Brytenwalda 1.335"
                    Return 4

                Case "WARBAND:  Brytenwalda 1.36"
                    Return 4

                Case "WARBAND:  Custom Commander 1.326"
                    Return 4

                Case "WARBAND:  Diplomacy 3.3.2"
                    Return 4

                Case "WARBAND:  Floris Mod Pack 2.30"
                    Return 4

                Case "WARBAND:  Floris Mod Pack 2.40"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.204"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.205"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.3 - 3.301"
                    Return 4

                Case "WARBAND:  Prophesy of Pendor 3.41"
                    Return 4



                Case "WF&S:  Native 1.143  (default)"
                    Return 4

                Case "WF&S:  Native 1.138 - 1.139"
                    Return 4


                Case "M&B:  Native 1.011  (default)"
                    Return 4

                ' As in EngineerField, an unlisted label yields 0.
                Case Else

            End Select

        End Get
        End Property

    End Structure

End Class
End Namespace

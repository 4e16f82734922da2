' Writes edited battle map sizes back into the module text for eight terrain types, reversing the
' read done in MapSizeTweaks. MasterMapSizeTweaks stores the writer and special data in fields
' before the terrains are processed, then returns the same writer. For each terrain, the enabled
' control's value is compared with its original. Only when they differ is the decimal turned into
' five hex digits, spliced into the original value at the start position from the special table,
' and handed to _writer.AddValueToModuleText.
namespace TweakMB
''' <summary>
''' Map size tweaks
''' </summary>
''' <remarks></remarks>
Public Class MapSizeTweaksWriter
    ''' <summary>
    ''' Collects the changed values and goes back to the caller once all terrains are done.
    ''' </summary>
    Private _writer As TweakWriter
    Private _moduleData As ModuleFileHolder
    Private _specialData As TweakLibrarySpecial

    Public Function MasterMapSizeTweaks(ByVal writer As TweakWriter, ByVal tweakData As TweakLibrary, ByVal specialData As TweakLibrarySpecial, ByVal moduleData As ModuleFileHolder) As TweakWriter
        Dim singleTweak As SingleTweak

        _moduleData = moduleData
        _writer = writer
        _specialData = specialData

        ProcessMapSizeTweaks("BattleMapSize_Desert", "BattleMapSize_DesertStartPos")
        ProcessMapSizeTweaks("BattleMapSize_DesertForest", "BattleMapSize_DesertForestStartPos")
        ProcessMapSizeTweaks("BattleMapSize_Plain", "BattleMapSize_PlainStartPos")
        ProcessMapSizeTweaks("BattleMapSize_PlainForest", "BattleMapSize_PlainForestStartPos")
        ProcessMapSizeTweaks("BattleMapSize_Snow", "BattleMapSize_SnowStartPos")
        ProcessMapSizeTweaks("BattleMapSize_SnowForest", "BattleMapSize_SnowForestStartPos")
        ProcessMapSizeTweaks("BattleMapSize_Steppe", "BattleMapSize_SteppeStartPos")
        ProcessMapSizeTweaks("BattleMapSize_SteppeForest", "BattleMapSize_SteppeForestStartPos")
        Return _writer
    End Function

    ''' <summary>
    ''' Process the map size tweak information
    ''' </summary>
    ''' <param name="tweakName">The name of the tweak</param>
    ''' <param name="startPosName">The start location for getting a map subset value</param>
    ''' <remarks></remarks>
    Private Sub ProcessMapSizeTweaks(ByVal tweakName As String, ByVal startPosName As String)
        Dim singleTweak As SingleTweak
        Dim numberControl As Windows.Forms.NumericUpDown
        Dim dataRow As DataRow
        Dim startPos As Integer
        Dim newBinaryString As String
        Dim newHexValue As String

        singleTweak = DatabaseTest.FindTweakByName(tweakName)
        If (singleTweak IsNot Nothing) Then
            If singleTweak.OriginalValue <> "" Then
                numberControl = singleTweak.GetControlObject
                ' A disabled control means the tweak is not in use, so nothing is written for it.
                If (numberControl.Enabled = True) Then
                    ' Unchanged values are skipped, so a terrain the user did not edit leaves the
                    ' module text as it was.
                    If (CDbl(numberControl.Value) <> CDbl(singleTweak.OriginalValueControl)) Then
                        dataRow = _specialData.SpecialTable.Rows.Find(startPosName)
                        If (dataRow IsNot Nothing) Then
                            startPos = CInt(dataRow(_specialData.SpecialValueColumn))
                            ' For example, 500 gives "1f4", which is padded to "001f4". PadLeft
                            ' never shortens, so a value above 1048575 (hex FFFFF) would give six
                            ' or more digits.
                            newHexValue = ConvertDecimalToHex(CInt(numberControl.Value)).PadLeft(5, "0"c)
                            ' Keeps the first startPos characters, puts the new field in their
                            ' place, and keeps everything after startPos + 5. For example,
                            ' "ab001f4cd" with startPos 2 and new field "003e8" becomes
                            ' "ab003e8cd", the same length as before.
                            newBinaryString = Microsoft.VisualBasic.Left(singleTweak.OriginalValue, startPos) & newHexValue & Microsoft.VisualBasic.Right(singleTweak.OriginalValue, Microsoft.VisualBasic.Len(singleTweak.OriginalValue) - startPos - 5)
                            _writer.AddValueToModuleText(singleTweak, newBinaryString)
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Convert decimal to hex
    ''' </summary>
    ''' <param name="decimalValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertDecimalToHex(ByVal decimalValue As Integer) As String
        Dim hexValue As String

        Try
            ' The digits come out in lower case and without leading zeros, so the caller does the
            ' padding.
            hexValue = Convert.ToString(decimalValue, 16)
            Return hexValue
        Catch ex As Exception
            Return CStr(-1)
        End Try
    End Function
End Class
End Namespace

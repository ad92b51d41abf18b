' Handles the device and language menus and applies the saved settings file to the form. A device
' or language click checks the clicked item, unchecks the rest of its array and stores the choice
' with WriteSaveFile. A language change then rereads "Resources\save.save" through OpenInitFont,
' which sets the language checks, picks English or Chinese captions and sets test-item visibility.
Imports System.Data.SqlClient
Imports System.IO.Ports
Imports System
Imports System.ComponentModel
Imports System.Data.Sql
Imports System.IO


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents saveToMcu1 As ToolStripMenuItem
    Friend WithEvents saveToMcu2 As ToolStripMenuItem
    Friend WithEvents saveToMcu3 As ToolStripMenuItem
    Friend WithEvents saveToMcu4 As ToolStripMenuItem
    Friend WithEvents LanguageEng As ToolStripMenuItem
    Friend WithEvents LanguageChn As ToolStripMenuItem
    Friend WithEvents BtPanel As Button
    Friend WithEvents BtTest As Button

    ''' <summary>
    ''' Finds the sender by comparing hash codes with each BtDevice element. Only the match is
    ''' checked and saved as its index.
    ''' </summary>
    Private Sub BtDevice_Click(sender As Object, e As EventArgs)
        For i As Integer = 0 To UBound(BtDevice)
            If sender.GetHashCode = BtDevice(i).GetHashCode Then
                BtDevice(i).Checked = True

                WriteSaveFile("BtDeviceSelect", i.ToString())
                If i = 0 Then
                Else
                End If
            Else
                BtDevice(i).Checked = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns the index of the first checked device, or 0 when none is checked. With no declared
    ''' return type, the Short comes back as Object.
    ''' </summary>
    Private Function getDeviceNum()
        Dim num As Short = 0
        For i As Integer = 0 To UBound(BtDevice)
            If BtDevice(i).Checked Then
                num = CShort(i)
                Exit For
            End If
        Next
        Return num
    End Function

    Private Sub initLanguage()
        BtLanguage(0) = LanguageEng
        BtLanguage(1) = LanguageChn
        For i As Integer = 0 To UBound(BtLanguage)
            AddHandler BtLanguage(i).Click, AddressOf BtLanguage_Click
        Next
    End Sub

    ''' <summary>
    ''' Clicking an already checked language does nothing: nothing is written and the file is not
    ''' reread.
    ''' </summary>
    Private Sub BtLanguage_Click(sender As Object, e As EventArgs)
        For i As Integer = 0 To UBound(BtLanguage)
            If sender.GetHashCode = BtLanguage(i).GetHashCode Then
                If BtLanguage(i).Checked = False Then
                    BtLanguage(i).Checked = True
                    zDebug("zzzzzzz")

                    If i = 0 Then

                        ' The choice is saved before OpenInitFont runs, so the reread file already
                        ' holds the new language.
                        WriteSaveFile("Language", "English")
                    Else
                        WriteSaveFile("Language", "中文")

                    End If
                    OpenInitFont("Resources\save.save")
                End If
            Else
                BtLanguage(i).Checked = False
            End If
        Next
    End Sub

    Private Sub OpenInitFont(path As String)
        Try
            Using sr As New System.IO.StreamReader(path)

                While sr.EndOfStream <> True
                    ' The limit of 2 keeps any later "=" inside the value.
                    Dim array() As String = Split(sr.ReadLine, "=", 2)
                    Select Case Trim(array(0))
                        Case "Language"
                            If Trim(array(1)) = "English" Then
                                LanguageEng.Checked = True
                                LanguageChn.Checked = False
                            Else
                                LanguageEng.Checked = False
                                LanguageChn.Checked = True
                            End If

                        Case "SetConnectModeSelect"
                            initFont(array(0), array(1))
                        Case "BtDeviceSelect"
                            initFont(array(0), array(1))
                        ' These keys are matched so that they do not reach Case Else, and they are
                        ' then ignored.
                        Case "userSn"
                        Case "testModeSn"
                        Case "Test"
                            ' "On" only shows test items. "1" only shows BtPanel. Any other value
                            ' hides them all, except that saveToMcu3 and saveToMcu4 stay visible
                            ' when testZhuangYong and TestMode are both 1.
                            If Trim(array(1)) = "On" Then
                                BtTest.Visible = True
                                saveToMcu1.Visible = True
                                saveToMcu2.Visible = True
                                saveToMcu3.Visible = True
                                saveToMcu4.Visible = True
                            Else
                                If Trim(array(1)) = "1" Then
                                    BtPanel.Visible = True
                                Else
                                    BtPanel.Visible = False
                                    GroupBoxPanel.Visible = False
                                    BtTest.Visible = False
                                    GroupBoxTest.Visible = False
                                    saveToMcu1.Visible = False
                                    saveToMcu2.Visible = False
                                    If testZhuangYong = 1 And TestMode = 1 Then
                                        saveToMcu3.Visible = True
                                        saveToMcu4.Visible = True
                                    Else
                                        saveToMcu3.Visible = False
                                        saveToMcu4.Visible = False
                                    End If
                                End If
                            End If
                        Case Else
                            ' Caption values take the form "English/Chinese". For example,
                            ' "Save/保存" passes "Save" when English is checked and "保存" otherwise.
                            ' The check state is read line by line, so lines above the Language
                            ' line use the state from before that line.
                            Dim array1() As String = Split(Trim(array(1)), "/")


                            If LanguageEng.Checked Then
                                initFont(array(0), array1(0))
                            Else
                                initFont(array(0), array1(1))
                            End If
                    End Select
                End While


            End Using
        Catch ex As Exception
            ' Any failure, such as a missing file or a malformed line, is only logged, and the
            ' rest of the file is skipped.
            zDebug("OpenInitFont异常:" & ex.Message)
        End Try

    End Sub

End Class

' A Windows form that keeps a folder for each entry of the lstMN checklist under the application's
' Data directory, named by the entry's index, holding a rich-text Comments.txt and a copied save
' file GTASASF.FSS. Selecting an entry creates its folder and loads its comments into txtComments,
' and saving writes them back. Import searches a chosen .b file's text for each entry name and
' offers to copy the file into the first matching entry's folder, while Export copies the selected
' entry's stored file out. The scan buttons tick entries that have comments or stored files and
' record counts in CI and BUI, which the list's tooltip shows.
Imports System.IO
Public Class frmSF
    Inherits System.Windows.Forms.Form
#Region "Declaration"
    ''' <summary>
    ''' Only btnCom_Click and btnBu_Click set these, from the checked count after their scan, and
    ''' they stay zero until a scan runs. Neither scan unchecks items first, so each count also
    ''' includes items ticked by the other scan.
    ''' </summary>
    Dim CI, BUI As Integer 'For total commented & backuped items in lstMN listbox.
#End Region
#Region " Save Comments, Import & Export a GTASA save "
    Private Sub LoadComments()
        Try
            txtComments.Clear()
            ' The path comes from SelectedIndex, so with nothing selected it points at Data\-1.
            ' When the file is absent the box stays cleared, so an entry without comments shows
            ' empty text instead of the previous entry's.
            Dim di As New IO.FileInfo(Application.StartupPath & "\Data\" & lstMN.SelectedIndex & "\Comments.txt")
            If di.Exists = True Then
                txtComments.LoadFile(Application.StartupPath & "\Data\" & lstMN.SelectedIndex & "\Comments.txt", RichTextBoxStreamType.RichText)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub SaveComments()
        Try
            Select Case lstMN.SelectedIndex
                Case Is >= 0
                    ' After creating the folder, the loop goes round again and builds a fresh
                    ' DirectoryInfo. It leaves only once the folder is reported to exist, so
                    ' SaveFile always writes into an existing directory.
                    Do
                        Dim di As New System.IO.DirectoryInfo(Application.StartupPath & "\Data\" & lstMN.SelectedIndex)
                        If di.Exists = True Then
                            Exit Do
                        Else
                            di.Create()
                        End If
                    Loop
                    txtComments.SaveFile(Application.StartupPath & "\Data\" & lstMN.SelectedIndex & "\Comments.txt", RichTextBoxStreamType.RichText)
                ' SelectedIndex is -1 when no entry is selected.
                Case Is < 0
                    MsgBox("PLease select a mission from the list.")
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Import()
        Try
            pg1.Maximum = lstMN.Items.Count - 1
            pg1.Value = 0
            dlgOpen.DefaultExt = "*.b"
            dlgOpen.Filter = "GTASAsf|*.b"
            Dim dr As DialogResult = dlgOpen.ShowDialog
            If dr = DialogResult.OK Then
                ' The save file is loaded as plain text into txtsf only so that Find can search it
                ' for entry names.
                txtsf.LoadFile(dlgOpen.FileName, RichTextBoxStreamType.PlainText)
                Dim I As Integer
                For I = 0 To lstMN.Items.Count - 1
                    ' Setting SelectedIndex fires lstMN_SelectedIndexChanged, which creates
                    ' Data\index and loads that entry's comments. This creates the target folder
                    ' before CopyTo runs.
                    lstMN.SelectedIndex = I
                    pg1.Value = I
                    ' Find returns -1 when the entry's text is absent. Entries are tried in list
                    ' order, so if entries 3 and 7 both occur, only entry 3 is offered.
                    If Not txtsf.Find(lstMN.SelectedItem) = -1 Then
                        Dim reply As MsgBoxResult = MsgBox("File [" & lstMN.SelectedItem & "] is identified." & ControlChars.CrLf & "Do you want to save it?", MsgBoxStyle.YesNo)
                        If reply = MsgBoxResult.Yes Then
                            Dim di As New IO.FileInfo(dlgOpen.FileName)
                            Dim di1 As New IO.FileInfo(Application.StartupPath & "\Data\" & lstMN.SelectedIndex & "\GTASASF.FSS")
                            Select Case di1.Exists
                                Case True
                                    Dim reply1 As MsgBoxResult = MsgBox("File already exisits. Overwrite?", MsgBoxStyle.YesNo)
                                    If reply1 = MsgBoxResult.Yes Then
                                        ' The second argument allows replacing the existing file.
                                        ' The False branch needs no overwrite flag because the
                                        ' target is absent.
                                        di.CopyTo(Application.StartupPath & "\Data\" & lstMN.SelectedIndex & "\GTASASF.FSS", True)
                                    End If
                                Case False
                                    di.CopyTo(Application.StartupPath & "\Data\" & lstMN.SelectedIndex & "\GTASASF.FSS")
                            End Select
                        End If
                        ' This is reached whether the user answered Yes or No, so declining still
                        ' ends the search, and later matching entries are never offered.
                        Exit For
                    End If
                Next
            End If
            pg1.Value = 0
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Export()
        Try
            ' The stored file is taken from the currently selected entry. The name in cboName is
            ' only suggested to the save dialog.
            Dim di As New IO.FileInfo(Application.StartupPath & "\Data\" & lstMN.SelectedIndex & "\GTASASF.FSS")
            dlgSave.Filter = "GTASAsf|*.b"
            dlgSave.FileName = cboName.Text
            Select Case di.Exists
                Case False
                    MsgBox("Save file is not available.")
                Case True
                    Dim tr As DialogResult = dlgSave.ShowDialog
                    If tr = DialogResult.OK Then
                        ' The overwrite flag replaces any file already at the chosen target.
                        di.CopyTo(dlgSave.FileName, True)
                    End If
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
#Region " Buttons, Menu & ToolBar "

    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        Import()
    End Sub
    Private Sub btnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Export()
    End Sub
    Private Sub MenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem10.Click
        Import()
    End Sub
    Private Sub MenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem11.Click
        Export()
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            SaveComments()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        txtComments.Cut()
    End Sub
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        txtComments.Copy()
    End Sub
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        txtComments.Paste()
    End Sub
    Private Sub MenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem4.Click
        ' Assigning an empty string removes the selection without touching the clipboard, unlike
        ' Cut.
        txtComments.SelectedText = ""
    End Sub
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click
        LoadComments()
    End Sub
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        SaveComments()
    End Sub
    Private Sub MenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem8.Click
        txtComments.Undo()
    End Sub
    Private Sub txtComments_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtComments.MouseUp
        Try
            ' MouseUp coordinates are relative to txtComments, so passing that control to Show
            ' opens the menu at the pointer.
            Dim p As Point
            p.X = e.X
            p.Y = e.Y
            Select Case e.Button
                Case MouseButtons.Right
                    cm1.Show(txtComments, p)
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
#Region " Mission options "
    Private Sub btnCom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCom.Click
        Try
            pg1.Maximum = lstMN.Items.Count - 1
            pg1.Value = 0
            Dim I As Integer
            ' Selecting each item fires SelectedIndexChanged, which creates a folder for every
            ' entry and loads each entry's comments. The last item stays selected, and its
            ' comments stay shown. The progress bar moves only on matching items.
            For I = 0 To lstMN.Items.Count - 1
                lstMN.SelectedIndex = I
                Dim di As New IO.FileInfo(Application.StartupPath & "\Data\" & lstMN.SelectedIndex & "\Comments.txt")
                If di.Exists = True Then
                    ' Items are only ticked here, never unticked; btnClr_Click clears them.
                    lstMN.SetItemChecked(I, True)
                    pg1.Value = I
                End If
            Next
            ' CI holds the number of checked items.
            CI = lstMN.CheckedItems.Count
            pg1.Value = 0
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnBu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBu.Click
        Try
            pg1.Maximum = lstMN.Items.Count - 1
            pg1.Value = 0
            Dim I As Integer
            For I = 0 To lstMN.Items.Count - 1
                lstMN.SelectedIndex = I
                ' This repeats the comment scan but tests for the stored save file instead.
                Dim di As New IO.FileInfo(Application.StartupPath & "\Data\" & lstMN.SelectedIndex & "\GTASASF.FSS")
                If di.Exists = True Then
                    lstMN.SetItemChecked(I, True)
                    pg1.Value = I
                End If
            Next
            ' BUI holds the number of checked items, as CI does.
            BUI = lstMN.CheckedItems.Count
            pg1.Value = 0
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnClr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClr.Click
        Try
            pg1.Maximum = lstMN.Items.Count - 1
            pg1.Value = 0
            Dim I As Integer
            For I = 0 To lstMN.Items.Count - 1
                lstMN.SelectedIndex = I
                ' Unticking every item leaves CI and BUI at their last scanned values. As in the
                ' scans, selecting each item also loads its comments.
                If lstMN.GetItemChecked(I) = True Then
                    lstMN.SetItemChecked(I, False)
                    pg1.Value = I
                End If
            Next
            pg1.Value = 0
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
#Region " ListBox, ToolBar & Toolbar buttons "
    Private Sub lstMN_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstMN.SelectedIndexChanged
        Try
            ' This runs for every selection change, including the scans and Import, so a folder
            ' exists for each entry visited. A cleared selection gives Data\-1.
            Dim dir As New System.IO.DirectoryInfo(Application.StartupPath & "\Data\" & lstMN.SelectedIndex)
            If dir.Exists = False Then
                dir.Create()
            End If
            LoadComments()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub lstMN_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstMN.MouseMove
        Try
            ' The tooltip is rebuilt on every mouse move. The total shows Count - 1, so a list of
            ' 100 entries reports 99, the highest index.
            tt1.SetToolTip(lstMN, "Total Missions: " & lstMN.Items.Count - 1 & ControlChars.CrLf & "Current Mission: " & lstMN.SelectedIndex & " [" & lstMN.SelectedItem & "]" & ControlChars.CrLf & "Commented Items: " & CI & ControlChars.CrLf & "Backuped Items: " & BUI)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            ' Buttons are told apart by their caption text, so renaming a caption silently
            ' disables its action.
            Select Case e.Button.Text
                Case "Open"
                    dlgOpen.Filter = "Text file|*.txt|Rich text file|*.rtf"
                    Dim ret As DialogResult = dlgOpen.ShowDialog
                    If ret = DialogResult.OK Then
                        txtComments.Clear()
                        ' FilterIndex is 1-based. Index 1 is the text-file filter, loaded as plain
                        ' text; any other choice is loaded as rich text.
                        Select Case dlgOpen.FilterIndex
                            Case 1
                                txtComments.LoadFile(dlgOpen.FileName, RichTextBoxStreamType.PlainText)
                            Case Else
                                txtComments.LoadFile(dlgOpen.FileName, RichTextBoxStreamType.RichText)
                        End Select
                    End If
                Case "Load" : LoadComments()
                Case "Save" : SaveComments()
                Case "Cut" : txtComments.Cut()
                Case "Copy" : txtComments.Copy()
                Case "Paste" : txtComments.Paste()
                Case "Delete" : txtComments.SelectedText = ""
                Case "Undo" : txtComments.Undo()
            End Select
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
#Region " Exit & About "
    ''' <summary>
    ''' End stops the process at once, without the form's normal closing events.
    ''' </summary>
    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        End
    End Sub
    Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
        ' ShowDialog is modal, so this form waits until the features form closes.
        Dim frmFeatures As New frmFeatues
        frmFeatures.ShowDialog()
    End Sub
    Private Sub MenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem15.Click
        ' The About form is also modal, blocking this form until it is closed.
        Dim frmAbout As New frmAbout
        frmAbout.ShowDialog()
    End Sub
#End Region
End Class

' Lets the user pick a language folder from those under the data folder's sound\time directory. It
' then makes sure that language's voices subfolder exists, opens it in Explorer and closes the
' main form's child windows.
Imports System.IO

Public Class frm_select_voices
    Private Sub frm_setting_main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        load_form()
    End Sub
    Private Sub load_form()
        load_folder()
    End Sub
    ''' <summary>
    ''' Fills cb_lang with the last path segment of each folder under sound\time, so
    ''' "C:\GARVIRO_NET\sound\time\th" lists "th". GetDirectories throws if that folder is missing.
    ''' </summary>
    Private Sub load_folder()
        Dim rn As String = ""
        Dim folders() As String
        Dim i As Integer = 0
        cb_lang.Items.Clear()
        folders = IO.Directory.GetDirectories(My.Settings.DataFolder & "\sound\time")
        Dim split_word As Array
        ' If there are no subfolders, the combo box stays empty, so no selection event can fire.
        If folders.Length > 0 Then
            For Each foundFolder As String In folders
                split_word = Split(foundFolder, IO.Path.DirectorySeparatorChar)
                For i = 0 To UBound(split_word)
                    rn = split_word(i)
                Next
                cb_lang.Items.Add(rn)
            Next
        End If
    End Sub

    Private Sub cb_lang_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cb_lang.SelectedIndexChanged
        ' This resets the main window title to the bell menu item's caption before this form is
        ' closed.
        Frm_main.lbl_title.Text = Frm_main.tsm_bell.Text
        ' The folder is created first so Explorer always opens an existing folder; CreateDirectory
        ' does nothing if the folder is already there.
        My.Computer.FileSystem.CreateDirectory(My.Settings.DataFolder & "\sound\time\" + cb_lang.Text + "\voices")
        Process.Start("explorer.exe", My.Settings.DataFolder & "\sound\time\" + cb_lang.Text + "\voices")
        Frm_main.CloseAllChildForm()
    End Sub
End Class

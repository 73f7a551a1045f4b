' Copies the entry list file named in Txt_CopyEntrylist into the Eingangslisten folder under
' GlobalV.GlobPfad, asking before replacing a file of the same name, then refreshes ListBox3.
Imports System.IO
Namespace AccServerManagerVX
Partial Public Class Form_ELVerwaltung
    Inherits System.Windows.Forms.Form

    Private Sub cmb_CopyEntrylist_Click(sender As Object, e As EventArgs) Handles cmb_CopyEntrylist.Click

        Dim SourceFile, dateiname As String


        Dim exists = My.Resources.Resources_Lang.entrylistexist

        ' An empty path shows a prompt and stops before any copy.
        If Txt_CopyEntrylist.Text = "" Then
            MessageBox.Show(My.Resources.Resources_Lang.choiceimportfile, "ACC ServerManager")
            Exit Sub
        Else
            SourceFile = Txt_CopyEntrylist.Text
        End If

        Dim pfad = New Module_Klassen.Pfadteile

        ' A source path that does not exist does nothing and leaves the text box unchanged.
        If File.Exists(SourceFile) Then
            pfad = Module_Datei.PfadZerlegen(SourceFile)
            dateiname = GlobalV.GlobPfad + "\Eingangslisten\" + pfad.DateinameMitErweiterung

            If File.Exists(dateiname) Then

                ' Answering No clears the path and exits without refreshing the list; Yes
                ' overwrites.
                Select Case MessageBox.Show(exists, "ACC-ServerManager", MessageBoxButtons.YesNo)
                    Case DialogResult.No
                        Txt_CopyEntrylist.Text = ""
                        Exit Sub
                    Case DialogResult.Yes
                        My.Computer.FileSystem.CopyFile(SourceFile, dateiname, True)
                End Select

            Else
                My.Computer.FileSystem.CopyFile(SourceFile, dateiname, True)

            End If

            ' Reached after either copy, so the copied file shows up in the list.
            Module_Datei.DirListEntryListNew(ListBox3)
            Txt_CopyEntrylist.Text = ""

        End If

    End Sub


End Class
End Namespace

''' <summary>
''' Checks, when the form loads, whether six database files in a fixed program-data folder exist and
''' whether each is marked read-only, writing YES or NO into two matching sets of labels. The load
''' handler hands off to one routine that first tests existence for all six files inside a single
''' Try, then reads attributes in six separate Try blocks. Because the existence checks share one
''' handler, an exception there shows a message box and skips the remaining existence labels. Each
''' attribute check fails on its own, setting Error in its own label.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' This field is overwritten by every attribute block before it is read.
    ''' </summary>
    Dim attr As Integer
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The checks run synchronously inside Load, so every label is filled before the form is
        ' first shown.
        Actualload()
    End Sub
    Private Sub Actualload()
        Dim path1 = "C:\ProgramData\Syvovex Arcadebase\datasheets.accdb"
        Dim path2 = "C:\ProgramData\Syvovex Arcadebase\games.accdb"
        Dim path3 = "C:\ProgramData\Syvovex Arcadebase\notes.accdb"
        Dim path4 = "C:\ProgramData\Syvovex Arcadebase\roms.accdb"
        Dim path5 = "C:\ProgramData\Syvovex Arcadebase\settings.accdb"
        Dim path6 = "C:\ProgramData\Syvovex Arcadebase\repairs.accdb"
        Try
            If (My.Computer.FileSystem.FileExists(path1)) Then
                fe1.Text = "YES"
            Else
                fe1.Text = "NO"
            End If
            If (My.Computer.FileSystem.FileExists(path2)) Then
                fe2.Text = "YES"
            Else
                fe2.Text = "NO"
            End If
            If (My.Computer.FileSystem.FileExists(path3)) Then
                fe3.Text = "YES"
            Else
                fe3.Text = "NO"
            End If
            If (My.Computer.FileSystem.FileExists(path4)) Then
                fe4.Text = "YES"
            Else
                fe4.Text = "NO"
            End If
            If (My.Computer.FileSystem.FileExists(path5)) Then
                fe5.Text = "YES"
            Else
                fe5.Text = "NO"
            End If
            If (My.Computer.FileSystem.FileExists(path6)) Then
                fe6.Text = "YES"
            Else
                fe6.Text = "NO"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        ' Attribute checks run even for files reported missing. In that case GetAttr throws, and
        ' the label reads Error rather than NO.
        Try
            attr = GetAttr(path1)
            ' Masking with And isolates the read-only bit, so a file with other flags set as well,
            ' such as ReadOnly plus Archive, still reads YES.
            If (attr And FileAttribute.ReadOnly) = FileAttribute.ReadOnly Then
                ro1.Text = "YES"
            Else
                ro1.Text = "NO"
            End If
        Catch ex As Exception
            ' Any failure here, such as a missing file or denied access, sets Error for this file
            ' only, and the later blocks still run.
            ro1.Text = "Error"
        End Try

        Try
            attr = GetAttr(path2)
            If (attr And FileAttribute.ReadOnly) = FileAttribute.ReadOnly Then
                ro2.Text = "YES"
            Else
                ro2.Text = "NO"
            End If
        Catch ex As Exception
            ro2.Text = "Error"
        End Try

        Try
            attr = GetAttr(path3)
            If (attr And FileAttribute.ReadOnly) = FileAttribute.ReadOnly Then
                ro3.Text = "YES"
            Else
                ro3.Text = "NO"
            End If
        Catch ex As Exception
            ro3.Text = "Error"
        End Try

        Try
            attr = GetAttr(path4)
            If (attr And FileAttribute.ReadOnly) = FileAttribute.ReadOnly Then
                ro4.Text = "YES"
            Else
                ro4.Text = "NO"
            End If
        Catch ex As Exception
            ro4.Text = "Error"
        End Try

        Try
            attr = GetAttr(path5)
            If (attr And FileAttribute.ReadOnly) = FileAttribute.ReadOnly Then
                ro5.Text = "YES"
            Else
                ro5.Text = "NO"
            End If
        Catch ex As Exception
            ro5.Text = "Error"
        End Try

        ' Labels ro1 to ro6 pair with path1 to path6 in order, so adding a file means adding both
        ' a label and a block.
        Try
            attr = GetAttr(path6)
            If (attr And FileAttribute.ReadOnly) = FileAttribute.ReadOnly Then
                ro6.Text = "YES"
            Else
                ro6.Text = "NO"
            End If
        Catch ex As Exception
            ro6.Text = "Error"
        End Try
    End Sub
End Class

''' <summary>
''' Turns a set of checkboxes into marker files on disk, using the late-bound
''' Scripting.FileSystemObject COM component. Checking a box creates a text file, named for that
''' box, that holds the single line "remove". Unchecking the box deletes that file. Every box has
''' its own handler and file name, and no two handlers share a name, so a toggle touches only that
''' box's file. The ckbx32 handler is the exception: it writes its own marker and then sets every
''' other box, which fires their handlers in turn. All names are relative, so the files land in the
''' process's current working directory, and nothing here reads them back.
''' </summary>
Public Class Form1
    Private Sub CheckedListBox1_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' This handler only closes the form; it does not touch the marker files, so each stays as its
    ''' box last left it.
    ''' </summary>
    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires when the value really changes, from a click or from code such as the
    ''' ckbx32 handler. Assigning a box the state it already has raises nothing and runs no file
    ''' operation.
    ''' </summary>
    Private Sub ckbx1_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx1.CheckedChanged

        ' The two branches cover both states, so each change does exactly one thing: on true it
        ' writes the marker, on false it deletes it.
        If ckbx1.Checked Then
            ' CreateObject binds to the COM component at run time, so fso is typed Object and
            ' every call on it is late bound. That needs Option Strict Off, and a misspelt member
            ' fails only when the line runs.
            Dim fso = CreateObject("Scripting.FileSystemObject")
            ' The bare name resolves against the current directory: started from C:\work, this
            ' writes C:\work\appstore.ds, but started elsewhere it writes somewhere else.
            Dim file = fso.CreateTextFile("appstore.ds")
            ' The file holds the one word followed by a line break; the unchecked branch removes
            ' the file outright rather than changing its text, so the file's presence is what
            ' records the checked state.
            file.WriteLine("remove")
            ' Closing the TextStream finishes the write and releases the file before the handler
            ' returns.
            file.Close()
            ' Clearing both locals drops this method's references to the COM objects; nothing is
            ' kept between events.
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx1.Checked Then
            ' A fresh FileSystemObject is created for the delete, since the one from the checked
            ' branch was never stored.
            Dim fso = CreateObject("Scripting.FileSystemObject")
            ' DeleteFile raises an error when no file matches, and nothing here catches it.
            ' Unchecking a box whose file was removed from outside this form therefore throws out
            ' of the event handler.
            fso.DeleteFile("appstore.ds")
        End If
    End Sub

    ''' <summary>
    ''' Same create-or-delete pattern as ckbx1, keyed to avideo.ds. Only the box and file name
    ''' differ, so any change to the pattern must be made in every one of these handlers.
    ''' </summary>
    Private Sub ckbx2_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx2.CheckedChanged
        If ckbx2.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            ' avideo.ds and mvideo.ds (ckbx21) differ by one letter; they must stay distinct or
            ' two boxes would share one marker.
            Dim file = fso.CreateTextFile("avideo.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx2.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("avideo.ds")
        End If
    End Sub

    ''' <summary>
    ''' Besides direct clicks, this runs once whenever the ckbx32 handler changes ckbx3, nested
    ''' inside that handler's call.
    ''' </summary>
    Private Sub ckbx3_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx3.CheckedChanged
        If ckbx3.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("freetime.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx3.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("freetime.ds")
        End If
    End Sub

    ''' <summary>
    ''' For ckbx4 the marker is books.ds; every handler keeps its own name so no toggle deletes
    ''' another box's file.
    ''' </summary>
    Private Sub ckbx4_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx4.CheckedChanged
        If ckbx4.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("books.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx4.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("books.ds")
        End If
    End Sub

    ''' <summary>
    ''' The marker here is audible.ds; the branch logic is identical to every other per-box handler.
    ''' </summary>
    Private Sub ckbx5_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx5.CheckedChanged
        If ckbx5.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("audible.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx5.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("audible.ds")
        End If
    End Sub

    ''' <summary>
    ''' photos.ds here and photoi.ds under ckbx22 are separate markers, so the two boxes are tracked
    ''' independently.
    ''' </summary>
    Private Sub ckbx6_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx6.CheckedChanged
        If ckbx6.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("photos.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx6.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("photos.ds")
        End If
    End Sub

    ''' <summary>
    ''' The marker here is silk.ds; checking writes it, unchecking deletes it, with the same
    ''' uncaught-error behaviour on a missing file.
    ''' </summary>
    Private Sub ckbx7_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx7.CheckedChanged
        If ckbx7.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("silk.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx7.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("silk.ds")
        End If
    End Sub

    ''' <summary>
    ''' Load does nothing, so no box is set from marker files already in the directory. A file left
    ''' from an earlier run is not reconciled with its box at startup.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The marker here is games.ds, tied to ckbx8 only through the Handles clause.
    ''' </summary>
    Private Sub ckbx8_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx8.CheckedChanged
        If ckbx8.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("games.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx8.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("games.ds")
        End If
    End Sub

    ''' <summary>
    ''' The marker here is goodreads.ds, created and removed only by this handler or by the ckbx32
    ''' cascade that toggles ckbx9.
    ''' </summary>
    Private Sub ckbx9_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx9.CheckedChanged
        If ckbx9.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("goodreads.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx9.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("goodreads.ds")
        End If
    End Sub

    ''' <summary>
    ''' The marker here is offers.ds; like each per-box handler it never changes any other checkbox.
    ''' </summary>
    Private Sub ckbx10_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx10.CheckedChanged
        If ckbx10.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("offers.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx10.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("offers.ds")
        End If
    End Sub

    ''' <summary>
    ''' The marker here is email.ds.
    ''' </summary>
    Private Sub ckbx11_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx11.CheckedChanged
        If ckbx11.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("email.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx11.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("email.ds")
        End If
    End Sub

    ''' <summary>
    ''' The marker here is calendar.ds; the file name literal appears twice, once per branch, and
    ''' both must match.
    ''' </summary>
    Private Sub ckbx12_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx12.CheckedChanged
        If ckbx12.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("calendar.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx12.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("calendar.ds")
        End If
    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' The marker here is camera.ds; the create and the delete use the same literal so the pair
    ''' stays consistent.
    ''' </summary>
    Private Sub ckbx13_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx13.CheckedChanged
        If ckbx13.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("camera.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx13.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("camera.ds")
        End If
    End Sub

    ''' <summary>
    ''' The marker here is docs.ds.
    ''' </summary>
    Private Sub ckbx14_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx14.CheckedChanged
        If ckbx14.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("docs.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx14.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("docs.ds")
        End If
    End Sub

    ''' <summary>
    ''' The marker here is contacts.ds.
    ''' </summary>
    Private Sub ckbx15_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx15.CheckedChanged
        If ckbx15.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("contacts.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx15.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("contacts.ds")
        End If
    End Sub

    ''' <summary>
    ''' The marker here is maps.ds.
    ''' </summary>
    Private Sub ckbx16_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx16.CheckedChanged
        If ckbx16.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("maps.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx16.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("maps.ds")
        End If
    End Sub

    ''' <summary>
    ''' The marker here is calc.ds.
    ''' </summary>
    Private Sub ckbx17_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx17.CheckedChanged
        If ckbx17.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("calc.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx17.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("calc.ds")
        End If
    End Sub

    ''' <summary>
    ''' The marker here is clock.ds.
    ''' </summary>
    Private Sub ckbx18_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx18.CheckedChanged
        If ckbx18.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("clock.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx18.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("clock.ds")
        End If
    End Sub

    ''' <summary>
    ''' The marker here is weather.ds.
    ''' </summary>
    Private Sub ckbx19_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx19.CheckedChanged
        If ckbx19.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("weather.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx19.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("weather.ds")
        End If
    End Sub

    ''' <summary>
    ''' The marker here is help.ds.
    ''' </summary>
    Private Sub ckbx20_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx20.CheckedChanged
        If ckbx20.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("help.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx20.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("help.ds")
        End If
    End Sub

    ''' <summary>
    ''' The marker here is mvideo.ds; see the ckbx2 handler for its near-namesake.
    ''' </summary>
    Private Sub ckbx21_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx21.CheckedChanged
        If ckbx21.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("mvideo.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx21.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("mvideo.ds")
        End If
    End Sub

    ''' <summary>
    ''' photoi.ds must stay distinct from photos.ds used by ckbx6.
    ''' </summary>
    Private Sub ckbx22_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx22.CheckedChanged
        If ckbx22.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("photoi.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx22.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("photoi.ds")
        End If
    End Sub

    ''' <summary>
    ''' amusic.ds here and music.ds under ckbx25 are separate markers for separate boxes.
    ''' </summary>
    Private Sub ckbx23_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx23.CheckedChanged
        If ckbx23.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("amusic.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx23.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("amusic.ds")
        End If
    End Sub

    ''' <summary>
    ''' The marker here is shopa.ds.
    ''' </summary>
    Private Sub ckbx24_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx24.CheckedChanged
        If ckbx24.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("shopa.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx24.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("shopa.ds")
        End If
    End Sub


    ''' <summary>
    ''' Serves ckbx26, the Washington Post box.
    ''' </summary>
    Private Sub ckbx26_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx26.CheckedChanged
        ' This handler and the next sit out of numeric order; the box each one serves comes only
        ' from its Handles clause, not its position in the class.
        If ckbx26.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("washington.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx26.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("washington.ds")
        End If
    End Sub

    ''' <summary>
    ''' Serves ckbx25, the Music box.
    ''' </summary>
    Private Sub ckbx25_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx25.CheckedChanged
        If ckbx25.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            ' music.ds is distinct from amusic.ds written by ckbx23.
            Dim file = fso.CreateTextFile("music.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx25.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("music.ds")
        End If
    End Sub

    ''' <summary>
    ''' Serves ckbx32, the "Select All" box.
    ''' </summary>
    Private Sub ckbx32_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx32.CheckedChanged
        ' Checking this box first writes all.ds and then sets every box. Each box that was
        ' unchecked raises its own CheckedChanged synchronously and writes its marker before the
        ' next assignment runs. Example: with ckbx4 already checked, the other 30 boxes fire and
        ' books.ds is left as it was. Unchecking a single box afterwards does not clear ckbx32, so
        ' all.ds can coexist with a missing per-box marker.
        If ckbx32.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("all.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
            ' The assignments run in box order 1 to 31, so the markers are created in that order
            ' too.
            ckbx1.Checked = True
            ckbx2.Checked = True
            ckbx3.Checked = True
            ckbx4.Checked = True
            ckbx5.Checked = True
            ckbx6.Checked = True
            ckbx7.Checked = True
            ckbx8.Checked = True
            ckbx9.Checked = True
            ckbx10.Checked = True
            ckbx11.Checked = True
            ckbx12.Checked = True
            ckbx13.Checked = True
            ckbx14.Checked = True
            ckbx15.Checked = True
            ckbx16.Checked = True
            ckbx17.Checked = True
            ckbx18.Checked = True
            ckbx19.Checked = True
            ckbx20.Checked = True
            ckbx21.Checked = True
            ckbx22.Checked = True
            ckbx23.Checked = True
            ckbx24.Checked = True
            ckbx25.Checked = True
            ckbx26.Checked = True
            ckbx27.Checked = True
            ckbx28.Checked = True
            ckbx29.Checked = True
            ckbx30.Checked = True
            ckbx31.Checked = True
            ' ckbx32 is already true at this point, so this assignment raises no event and does
            ' not re-enter this handler.
            ckbx32.Checked = True
        ElseIf Not ckbx32.Checked Then
            ' all.ds is deleted before any box is cleared, so if that delete raises, every box
            ' keeps its current state.
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("all.ds")
            ' Clearing runs over every box, including ones the user checked individually before
            ' using Select All. Each box that was checked fires its handler and its file is
            ' deleted. Boxes already clear raise nothing, so no DeleteFile call is made for them.
            ckbx1.Checked = False
            ckbx2.Checked = False
            ckbx3.Checked = False
            ckbx4.Checked = False
            ckbx5.Checked = False
            ckbx6.Checked = False
            ckbx7.Checked = False
            ckbx8.Checked = False
            ckbx9.Checked = False
            ckbx10.Checked = False
            ckbx11.Checked = False
            ckbx12.Checked = False
            ckbx13.Checked = False
            ckbx14.Checked = False
            ckbx15.Checked = False
            ckbx16.Checked = False
            ckbx17.Checked = False
            ckbx18.Checked = False
            ckbx19.Checked = False
            ckbx20.Checked = False
            ckbx21.Checked = False
            ckbx22.Checked = False
            ckbx23.Checked = False
            ckbx24.Checked = False
            ckbx25.Checked = False
            ckbx26.Checked = False
            ckbx27.Checked = False
            ckbx28.Checked = False
            ckbx29.Checked = False
            ckbx30.Checked = False
            ckbx31.Checked = False
            ' Already false here, so no event fires and the handler does not recurse.
            ckbx32.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' The marker here is keyboard.ds; the handlers for boxes 27 to 31 are declared out of order,
    ''' which has no effect on behaviour.
    ''' </summary>
    Private Sub ckbx30_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx30.CheckedChanged
        If ckbx30.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("keyboard.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx30.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("keyboard.ds")
        End If
    End Sub

    ''' <summary>
    ''' The marker here is launcher.ds.
    ''' </summary>
    Private Sub ckbx29_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx29.CheckedChanged
        If ckbx29.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("launcher.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx29.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("launcher.ds")
        End If
    End Sub

    ''' <summary>
    ''' The marker here is wps.ds.
    ''' </summary>
    Private Sub ckbx28_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx28.CheckedChanged
        If ckbx28.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("wps.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx28.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("wps.ds")
        End If
    End Sub

    ''' <summary>
    ''' The marker here is youtube.ds, set through the Select All cascade as well as by direct
    ''' clicks.
    ''' </summary>
    Private Sub ckbx27_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx27.CheckedChanged
        If ckbx27.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("youtube.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx27.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("youtube.ds")
        End If
    End Sub

    ''' <summary>
    ''' The marker here is alexa.ds; ckbx31 is the last box the ckbx32 handler sets before reaching
    ''' itself.
    ''' </summary>
    Private Sub ckbx31_CheckedChanged(sender As Object, e As EventArgs) Handles ckbx31.CheckedChanged
        If ckbx31.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            Dim file = fso.CreateTextFile("alexa.ds")
            file.WriteLine("remove")
            file.Close()
            fso = Nothing
            file = Nothing
        ElseIf Not ckbx31.Checked Then
            Dim fso = CreateObject("Scripting.FileSystemObject")
            fso.DeleteFile("alexa.ds")
        End If
    End Sub
End Class

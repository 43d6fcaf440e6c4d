Imports System.Reflection
Imports MySql.Data.MySqlClient

''' <summary>What the tests share: the program's default forms, clicks, message boxes and the database.</summary>
Public MustInherit Class WindowTest
    ''' <summary>
    ''' The program's default form instances, the same ones its handlers reach through
    ''' frmMAIN.Show() and the like, so tests see what those handlers change.
    ''' </summary>
    Friend Shared ReadOnly Property Forms As VRS.My.MyProject.MyForms
        Get
            Return VRS.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Clicks a button as the mouse does: its Click handlers run.</summary>
    Protected Shared Sub Click(button As Control)
        ' OnClick is protected, so it is invoked by reflection; the call reaches any override and
        ' raises Click without a mouse or a shown window.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs an action, pressing OK on each message box it shows; returns their texts in order.</summary>
    Protected Shared Function Answer(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        ' The action blocks while a modal box is up; the timer's ticks still run in that box's
        ' message loop, which is what lets them press OK.
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ' Boxes are found by form type name and their text read from a private field; the
                ' list is copied first because closing a box changes OpenForms.
                For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                    box.DialogResult = DialogResult.OK
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            ' Disposing stops the timer so it cannot answer boxes shown later.
            timer.Dispose()
        End Try
        Return texts
    End Function

    Protected Shared Function Rows(sql As String, ParamArray values() As Object) As List(Of Object())
        Using conn As New MySqlConnection("server=localhost;user id=root;password=;database=rental_system"), cmd As New MySqlCommand(sql, conn)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@" & i, values(i))
            Next
            conn.Open()
            Dim result As New List(Of Object())
            Using reader = cmd.ExecuteReader()
                While reader.Read()
                    Dim row(reader.FieldCount - 1) As Object
                    reader.GetValues(row)
                    result.Add(row)
                End While
            End Using
            Return result
        End Using
    End Function

    ''' <summary>
    ''' A form closed after Show is disposed, so the next Forms access makes a new instance.
    ''' </summary>
    <TearDown>
    Public Sub CloseWindows()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
    End Sub
End Class

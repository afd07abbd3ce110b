Imports System.Collections.Generic
Imports System.Linq
Imports PetHealth

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test gets a database folder of its own (the AppDomain's DataDirectory), a browser that
''' records the addresses it is handed (browser.log there), and the form as the program builds it.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "pethealth-" & Guid.NewGuid().ToString("N"))
    Protected Form As Main

    Protected Sub New()
        IO.Directory.CreateDirectory(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        IO.File.WriteAllText(IO.Path.Combine(Folder, "browser.sh"), "echo ""$1"" >> """ & Folder & "/browser.log""" & vbLf)
        Environment.SetEnvironmentVariable("BROWSER", "/bin/sh " & Folder & "/browser.sh")
    End Sub

    ''' <summary>Makes and shows the main form, which lists the stored names as it loads.</summary>
    Protected Sub Open()
        Form = New Main()
        Form.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>The names in the Pet list.</summary>
    Protected Function Names() As String()
        Return Form.Pet.Items.Cast(Of DataRowView)().Select(Function(item) CStr(item("DogName"))).ToArray()
    End Function

    ''' <summary>The stored rows of the pets with that name, read through the form's own select.</summary>
    Protected Function Stored(ByVal name As String) As DatabaseDataSet.DataRow()
        Dim data As New DatabaseDataSet()
        Form.DataAdapter.SelectCommand.Parameters(0).Value = name
        Form.DataAdapter.Fill(data.Data)
        Return data.Data.Cast(Of DatabaseDataSet.DataRow)().ToArray()
    End Function

    ''' <summary>Shows the pet of that name as a user does: types it into the list, then Select.</summary>
    Protected Sub SelectPet(ByVal name As String)
        Form.Pet.Text = name
        Form.ButtonSelect.PerformClick()
    End Sub

    ''' <summary>
    ''' Runs the action and answers each message box it opens by the button of that text; returns
    ''' the messages in order.
    ''' </summary>
    Protected Function Answering(ByVal button As String, ByVal action As Action) As List(Of String)
        Dim messages As New List(Of String)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToArray()
                        messages.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                        Dim buttons = box.Controls.OfType(Of Button)().ToArray()
                        If buttons.Length = 1 Then buttons(0).PerformClick() Else buttons.First(Function(b) b.Text = button).PerformClick()
                    Next
                End Sub
            timer.Start()
            action()
        End Using
        Return messages
    End Function

    ''' <summary>
    ''' The 72 values that DataTableAdapter's Insert and Update take, in the table's column order
    ''' without ID, from column and value pairs; the others are Nothing.
    ''' </summary>
    Protected Shared Function Values(ByVal ParamArray pairs As String()) As Object()
        Dim columns = New DatabaseDataSet.DataDataTable().Columns.Cast(Of DataColumn)().Skip(1).Select(Function(column) column.ColumnName).ToList()
        Dim result(columns.Count - 1) As Object
        For index As Integer = 0 To pairs.Length - 1 Step 2
            result(columns.IndexOf(pairs(index))) = pairs(index + 1)
        Next
        Return result
    End Function

    ''' <summary>Stores a pet through the program's public Insert call.</summary>
    Protected Shared Function Insert(ByVal ParamArray pairs As String()) As Integer
        Return CInt(CallByName(New DatabaseDataSetTableAdapters.DataTableAdapter(), "Insert", CallType.Method, Values(pairs)))
    End Function

    ''' <summary>The addresses handed to the browser, once it has been handed one.</summary>
    Protected Function Browsed() As String()
        Dim log As String = IO.Path.Combine(Folder, "browser.log")
        Dim waited As Integer = 0
        Do Until IO.File.Exists(log) OrElse waited > 10000
            Threading.Thread.Sleep(100)
            waited += 100
        Loop
        Return IO.File.ReadAllLines(log)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Form IsNot Nothing Then Form.Dispose()
        IO.Directory.Delete(Folder, True)
    End Sub
End Class

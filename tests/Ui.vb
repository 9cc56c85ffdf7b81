Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in a new empty working folder, where the programs make their database files,
''' and closes the forms it opened. Message boxes are answered by a timer, which ticks inside
''' the modal loop of MsgBox and MessageBox.Show.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    Protected Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
    Private ReadOnly oldFolder As String = Environment.CurrentDirectory

    Protected Sub New()
        Environment.CurrentDirectory = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        Environment.CurrentDirectory = oldFolder
    End Sub

    ''' <summary>Runs act, answers each message box it shows with reply and a file dialog with
    ''' arquivo, through the dialog's own Open button; returns the message boxes' texts.</summary>
    Protected Shared Function Messages(act As Action, Optional reply As DialogResult = DialogResult.OK, Optional dialogo As FileDialog = Nothing, Optional arquivo As String = Nothing) As List(Of String)
        Dim shown As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim field = GetType(MessageBox).GetNestedType("MessageBoxForm", BindingFlags.NonPublic).GetField("msgbox_text", Hidden)
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.GetType().Name = "MessageBoxForm" AndAlso answered.Add(f) Then
                                           shown.Add(CStr(field.GetValue(f)))
                                           f.DialogResult = reply
                                       End If
                                   Next
                                   If dialogo IsNot Nothing AndAlso CType(GetType(CommonDialog).GetField("form", Hidden).GetValue(dialogo), Form).Visible Then
                                       CType(GetType(FileDialog).GetField("fileNameComboBox", Hidden).GetValue(dialogo), ComboBox).Text = arquivo
                                       CType(GetType(FileDialog).GetField("openSaveButton", Hidden).GetValue(dialogo), Button).PerformClick()
                                       dialogo = Nothing
                                   End If
                               End Sub
            t.Start()
            act()
        End Using
        Return shown
    End Function

    Protected Shared Function Find(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T).Single()
    End Function

    Protected Shared Function Ctl(Of T As Control)(f As Form, name As String) As T
        Return CType(f.Controls.Find(name, True).Single(), T)
    End Function

    Protected Shared Sub Type(f As Form, ParamArray namesAndTexts As String())
        For i = 0 To namesAndTexts.Length - 1 Step 2
            Ctl(Of Control)(f, namesAndTexts(i)).Text = namesAndTexts(i + 1)
        Next
    End Sub

    Protected Shared Function Click(f As Form, button As String, Optional reply As DialogResult = DialogResult.OK) As List(Of String)
        Return Messages(Sub() Ctl(Of Button)(f, button).PerformClick(), reply)
    End Function

    Protected Shared Function Menu(f As Form, item As String) As List(Of String)
        Dim items = f.MainMenuStrip.Items.Cast(Of ToolStripMenuItem).SelectMany(Function(m) m.DropDownItems.Cast(Of ToolStripItem))
        Return Messages(Sub() items.Single(Function(i) i.Name = item).PerformClick())
    End Function

    ''' <summary>Raises the grid's CellContentClick on a cell of row, as a click does.</summary>
    Protected Shared Sub ClickRow(grid As DataGridView, row As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(1)
        GetType(DataGridView).GetMethod("OnCellContentClick", Hidden).Invoke(grid, {New DataGridViewCellEventArgs(1, row)})
    End Sub

    ''' <summary>The rows of a query on a database file that the programs made.</summary>
    Protected Shared Function Rows(connectionString As String, sql As String) As DataRowCollection
        Using conn As New SQLiteConnection(connectionString)
            Using da As New SQLiteDataAdapter(sql, conn)
                Dim table As New DataTable()
                da.Fill(table)
                Return table.Rows
            End Using
        End Using
    End Function

    ''' <summary>Creates and shows the start's main form as the program's own MyApplication does,
    ''' or returns it when it is open already; shown gets the texts of its message boxes.</summary>
    Protected Shared Function MainForm(program As Assembly, Optional ByRef shown As List(Of String) = Nothing) As Form
        Dim open = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType() Is program.GetType(program.GetName().Name & ".Form1"))
        If open IsNot Nothing Then Return open
        Dim app = Activator.CreateInstance(program.GetTypes().Single(Function(t) t.Name = "MyApplication"), True)
        app.GetType().GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Dim main = CType(app.GetType().GetProperty("MainForm", Hidden).GetValue(app), Form)
        shown = Messages(AddressOf main.Show)
        Return main
    End Function
End Class

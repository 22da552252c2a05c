' Test helper: finds a form's controls by name, as a user sees them, and presses buttons.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module FormDriver

    ''' <summary>The main form that the program's VB application framework creates at start.</summary>
    Public Function StartupForm(ByVal program As Reflection.Assembly) As Form
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance
        Dim appType As Type = program.GetTypes().Single(Function(t) t.Name = "MyApplication")
        Dim app As Object = Activator.CreateInstance(appType, True)
        appType.GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Return CType(appType.GetProperty("MainForm", flags).GetValue(app), Form)
    End Function

    Public Function Ctl(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    Public Function Text(ByVal form As Form, ByVal name As String) As String
        Return form.Controls.Find(name, True).Single().Text
    End Function

    ''' <summary>Brings the button's tab page to the front, then clicks the button.</summary>
    Public Sub Click(ByVal form As Form, ByVal name As String)
        Dim btn As Button = Ctl(Of Button)(form, name)
        Dim parent As Control = btn.Parent
        While parent IsNot Nothing
            If TypeOf parent Is TabPage Then CType(parent.Parent, TabControl).SelectedTab = CType(parent, TabPage)
            parent = parent.Parent
        End While
        btn.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Selects a row of a list box and clicks it.</summary>
    Public Sub ClickItem(ByVal form As Form, ByVal name As String, ByVal row As Integer)
        Dim list As ListBox = Ctl(Of ListBox)(form, name)
        list.SelectedIndex = row
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, New Object() {EventArgs.Empty})
    End Sub

End Module

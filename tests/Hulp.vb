<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's windows as it joins them. The letter tables are copied beside the test
''' assembly, which stands here for the program's folder.
''' </summary>
Module Hulp
    Function Hoofdvenster() As Esperanto
        file_name = AppDomain.CurrentDomain.BaseDirectory & "\"
        Dim E As New Esperanto()
        E.Show()
        Return E
    End Function

    ''' <summary>
    ''' What a search box's KeyPress makes of a typed character.
    ''' </summary>
    Function Getypt(ByVal Vak As TextBox, ByVal Teken As Char) As Char
        Dim Args As New KeyPressEventArgs(Teken)
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Vak, {Args})
        Return Args.KeyChar
    End Function

    Function Kolom(ByVal Lijst As DataGridView, ByVal K As Integer) As String()
        Return Lijst.Rows.Cast(Of DataGridViewRow)().Select(Function(R) CStr(R.Cells(K).Value)).ToArray()
    End Function

    Sub GeenXX()
        If Dir("XX.TXT") <> "" Then Kill("XX.TXT")
    End Sub
End Module

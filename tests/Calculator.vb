Imports System.Reflection

''' <summary>
''' Drives a calculator as its user does: types into its numbered boxes, picks the tab and clicks 计算.
''' Boxes are given as "number=value" pairs separated by spaces, e.g. "1=30.1530 2=18.5046".
''' </summary>
Friend Module Calculator

    Friend Function Box(ByVal f As Form, ByVal number As String) As TextBox
        Return CType(Member(f, "TextBox" & number), TextBox)
    End Function

    Private Function Member(ByVal f As Form, ByVal name As String) As Object
        Return f.GetType().GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f, Nothing)
    End Function

    Private Function Pairs(ByVal boxes As String) As String()()
        Return boxes.Split(" "c).Select(Function(p) p.Split("="c)).ToArray()
    End Function

    Friend Sub Fill(ByVal f As Form, ByVal inputs As String)
        For Each p In Pairs(inputs)
            Box(f, p(0)).Text = p(1)
        Next
    End Sub

    ''' <summary>
    ''' Selects the tab (-1 for a form without tabs), types the inputs and clicks 计算.
    ''' </summary>
    Friend Function Compute(ByVal f As Form, ByVal tab As Integer, ByVal inputs As String) As Form
        If tab >= 0 Then CType(Member(f, "TabControl1"), TabControl).SelectedIndex = tab
        Fill(f, inputs)
        f.Menu.MenuItems(0).PerformClick()
        Return f
    End Function

    ''' <summary>
    ''' Each box shows its value to within the tolerance (by default 0.002, two steps of the last of
    ''' three decimals).
    ''' </summary>
    Friend Sub Shows(ByVal f As Form, ByVal expected As String, Optional ByVal tolerance As Double = 0.002)
        For Each p In Pairs(expected)
            Assert.True(Math.Abs(Value(f, p(0)) - CDbl(p(1))) <= tolerance, "TextBox" & p(0) & " shows " & Box(f, p(0)).Text & ", not " & p(1))
        Next
    End Sub

    Friend Function Value(ByVal f As Form, ByVal number As String) As Double
        Return CDbl(Box(f, number).Text)
    End Function

    ''' <summary>
    ''' The texts of all the boxes on the form, tab pages and panels included.
    ''' </summary>
    Friend Function Texts(ByVal c As Control) As String
        Return String.Join("|", c.Controls.Cast(Of Control)().Select(Function(x) If(TypeOf x Is TextBox, x.Text, Texts(x))))
    End Function

    ''' <summary>
    ''' Computing with the inputs and computing again with some of them typed otherwise leaves the
    ''' same results on the form.
    ''' </summary>
    Friend Sub SameResults(ByVal f As Form, ByVal tab As Integer, ByVal inputs As String, ByVal otherwise As String)
        Dim first = Texts(Compute(f, tab, inputs))
        Compute(f, tab, otherwise)
        Fill(f, inputs)
        Assert.Equal(first, Texts(f))
    End Sub

    ''' <summary>
    ''' Runs the action and closes the message box that it opens; returns "title|text", or "" when
    ''' none opened.
    ''' </summary>
    Friend Function Message(ByVal action As Action) As String
        Dim seen = ""
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                   Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                   If text IsNot Nothing Then
                                       seen = f.Text & "|" & CStr(text.GetValue(f))
                                       t.Stop()
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        action()
        t.Stop()
        Return seen
    End Function

    ''' <summary>
    ''' Clicks the menu item and returns the one form that the click opened.
    ''' </summary>
    Friend Function Opened(ByVal item As MenuItem) As Form
        Dim before = Application.OpenForms.Cast(Of Form)().ToList()
        item.PerformClick()
        Return Application.OpenForms.Cast(Of Form)().Single(Function(f) Not before.Contains(f))
    End Function
End Module

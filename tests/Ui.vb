<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives a real Form1 through its controls' own events, so the form's Handles clauses route
''' them as they do for a user, and reads what the form shows.
''' </summary>
Friend Module Ui

    Function Opened() As Form1
        Dim f As New Form1()
        f.Show()
        Return f
    End Function

    ''' <summary>Raises a control's protected On... method, such as OnClick or OnTick.</summary>
    Sub Raise(target As Object, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    Sub Click(box As CheckBox)
        Raise(box, "OnClick", EventArgs.Empty)
    End Sub

    Function Shown(f As Form1, name As String) As Label
        Return CType(f.Controls(name), Label)
    End Function

    Function Board(f As Form1, n As Integer) As Label
        Return Shown(f, "lbl" & n.ToString("00"))
    End Function

    Function FormBox(f As Form1, n As Integer) As CheckBox
        Return CType(f.Controls("chk" & n), CheckBox)
    End Function

    ''' <summary>Clicks Question and returns the answer it called: the one board number turned red.</summary>
    Function Ask(f As Form1) As Integer
        Dim red = Function() Enumerable.Range(1, 18).Where(Function(n) Board(f, n).ForeColor = Color.Red).ToList()
        Dim before = red()
        f.btnNext.PerformClick()
        Return Assert.Single(red().Except(before))
    End Function

    ''' <summary>Ticks form box n alone.</summary>
    Sub TickOnly(f As Form1, n As Integer)
        For i = 1 To 10
            If FormBox(f, i).Checked <> (i = n) Then Click(FormBox(f, i))
        Next
    End Sub

    ''' <summary>The power shown on slot n's first x: its lbltwo label where visible, else 1.</summary>
    Function Power(f As Form1, n As Integer) As Integer
        Dim mark = Shown(f, "lbltwo" & n)
        Return If(mark.Visible, CInt(mark.Text), 1)
    End Function

    ''' <summary>The x that slot n shows for substituting, from its "x = w," label.</summary>
    Function ShownX(f As Form1, n As Integer) As Decimal
        Return Decimal.Parse(Regex.Match(Shown(f, "lblx" & n).Text, "^x = (-?\d+),$").Groups(1).Value, CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' The value of a question's left side at x = v. The power lifts the first x, and a number
    ''' or bracket before x or "(" multiplies, so "6/2x" reads as 6/(2x).
    ''' </summary>
    Function LeftSide(question As String, power As Integer, v As Decimal) As Double
        Dim value = "(" & v.ToString(CultureInfo.InvariantCulture) & ".0)"
        Dim seen = 0
        Dim side = Regex.Replace(question.Split("="c)(0), "(\d*)x",
            Function(m)
                seen += 1
                Dim lifted = String.Join("*", Enumerable.Repeat(value, If(seen = 1, power, 1)))
                Return "(" & If(m.Groups(1).Value = "", "", m.Groups(1).Value & "*") & lifted & ")"
            End Function)
        side = Regex.Replace(side, "(?<=[\d)])\s*\(", "*(")
        Return Convert.ToDouble(New DataTable().Compute(side, ""))
    End Function

End Module

''' <summary>
''' Dialog that shows a size's name, its short and long edges in inches and millimetres, and a scale
''' percent with the resulting scaled edges, and lets the user edit whichever groups the caller's
''' mode enables. The caller sets mode and the i fields before showing the form. Load then copies
''' them into the l working fields, which hold lengths in an internal unit where one millimetre is
''' 1000 and one inch is 25400. Each edit goes through a TextChanged handler: it parses the box with
''' Val, updates the working fields, then calls ShowValues to rewrite the other boxes. ShowValues
''' raises bFormLoading while it writes, so its own writes do not re-enter the handlers, and all
''' KeyPress handlers share restrictint to filter keys.
''' </summary>
Public Class frmChangeFormSize
    Public iShortEdge As Double
    Public iLongEdge As Double
    Public iScale As Integer
    Public iName As String

    ''' <summary>
    ''' Working copies that the handlers edit, in the same unit as the i fields. lSShortEdge and
    ''' lSLongEdge are the scaled edges: base edge times lScale over 100, unless the user types a
    ''' scaled edge directly.
    ''' </summary>
    Dim lShortEdge As Double
    Dim lLongEdge As Double
    Dim lScale As Integer
    Dim lSShortEdge As Double
    Dim lSLongEdge As Double
    Dim lName As String

    ''' <summary>
    ''' Starts True so that any TextChanged raised before Load finishes is ignored; ShowValues also
    ''' sets it while it writes the boxes.
    ''' </summary>
    Dim bFormLoading As Boolean = True

    Public mode As Integer     ' 1= change name only
    '                              2= change name/size
    '                              3= change name/scaled size
    '                              4= change name/size/scaled size

    Public result As Integer = 0

    ''' <summary>
    ''' Runs once when the form is shown, so mode and the i fields must already be set; it enables
    ''' boxes by mode, copies the inputs and fills every box.
    ''' </summary>
    Private Sub frmChangeFormSize_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim bCanChangeSize As Boolean = False       'changing to 2 will make sizes editable
        Dim bCanChangeSScale As Boolean = False       'changing to 3 will make scaled sizes editable

        'change window title
        bFormLoading = True
        Me.Text = GetString("str116")

        lblName.Text = GetString("str102")
        lblShortEdge.Text = GetString("str119")
        lblLongEdge.Text = GetString("str120")
        lblInches.Text = GetString("str117")
        lblMilliMeters.Text = GetString("str118")
        grpScaledSize.Text = GetString("str186")
        lblScalePercent.Text = GetString("str187")
        lblSSShortEdge.Text = GetString("str119")
        lblSSLongEdge.Text = GetString("str120")
        btnOK.Text = GetString("str165")
        btnCancel.Text = GetString("str105")

        ' A mode outside 1 to 4 matches no case, so both flags stay False and every size box is
        ' read-only.
        Select Case mode
            Case 1 ' change name only
                bCanChangeSize = False
                bCanChangeSScale = False
            Case 2 ' change size 
                bCanChangeSize = True
                bCanChangeSScale = False
            Case 3 ' change scale
                bCanChangeSize = False
                bCanChangeSScale = True
            Case 4 ' change size & scale
                bCanChangeSize = True
                bCanChangeSScale = True
        End Select

        ' The name box is disabled in every mode, whatever the flags say.
        txtName.Enabled = False
        txtShortEdgeIn.Enabled = bCanChangeSize
        txtShortEdgeMM.Enabled = bCanChangeSize
        txtLongEdgeIn.Enabled = bCanChangeSize
        txtLongEdgeMM.Enabled = bCanChangeSize
        txtScalePercent.Enabled = bCanChangeSScale
        txtSSShortEdgeIn.Enabled = bCanChangeSScale
        txtSSShortEdgeMM.Enabled = bCanChangeSScale
        txtSSLongEdgeIn.Enabled = bCanChangeSScale
        txtSSLongEdgeMM.Enabled = bCanChangeSScale


        lName = iName
        lScale = iScale
        lShortEdge = iShortEdge
        lLongEdge = iLongEdge

        ' For example, a short edge of 210000 (210 mm) at scale 50 gives 105000, shown as 105.000
        ' mm and 4.13 in.
        lSShortEdge = lShortEdge * lScale / 100
        lSLongEdge = lLongEdge * lScale / 100

        ' With no argument CI is 0, so every box is written.
        ShowValues()
        bFormLoading = False

    End Sub

    ''' <summary>
    ''' result 1 tells the caller to read the edited values back from the text boxes; it stays 0
    ''' when the dialog closes any other way.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        result = 1
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Clears result so the caller ignores the boxes, even if result was set earlier.
        result = 0
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rewrites the boxes from the working fields but skips the box that raised the change,
    ''' numbered by CI. Skipping it keeps the user's typed text and caret from being replaced by a
    ''' reformatted value.
    ''' </summary>
    Private Sub ShowValues(Optional ByVal CI As Integer = 0)
        '0 = first time , no field changed
        '1 = txtShortEdgeIn changed
        '2 = txtLongEdgeIn changed
        '3 = txtShortEdgeMM changed
        '4 = txtLongEdgeMM changed
        '5 = txtScalePercent changed
        '6 = txtSSShortEdgeIn changed
        '7 = txtSSLongEdgeIn changed
        '8 = txtSSShortEdgeMM changed
        '9 = txtSSLongEdgeMM changed

        bFormLoading = True

        With Me
            .txtName.Text = lName

            ' Stored values keep full precision; only the display is rounded, to two decimals for
            ' inches and three for millimetres.
            If CI <> 1 Then .txtShortEdgeIn.Text = Format(lShortEdge / 25400, "#0.00") ' inches
            If CI <> 2 Then .txtLongEdgeIn.Text = Format(lLongEdge / 25400, "#0.00") ' inches
            If CI <> 3 Then .txtShortEdgeMM.Text = Format(lShortEdge / 1000, "#0.000") ' mm
            If CI <> 4 Then .txtLongEdgeMM.Text = Format(lLongEdge / 1000, "#0.000") ' mm

            ' For CI 6 to 9 the scale box is rewritten, showing the scale derived from the scaled
            ' edges.
            If CI <> 5 Then .txtScalePercent.Text = Format(lScale, "0")

            ' When a scaled edge is typed (CI 6 to 9), only that edge's box in the other unit is
            ' refreshed. For example, CI 6 updates only txtSSShortEdgeMM and leaves the other
            ' scaled edge as it was.
            If CI <> 6 And CI <> 7 And CI <> 9 Then .txtSSShortEdgeIn.Text = Format(lSShortEdge / 25400, "#0.00") ' inches
            If CI <> 6 And CI <> 7 And CI <> 8 Then .txtSSLongEdgeIn.Text = Format(lSLongEdge / 25400, "#0.00") ' inches
            If CI <> 7 And CI <> 8 And CI <> 9 Then .txtSSShortEdgeMM.Text = Format(lSShortEdge / 1000, "#0.000") ' mm
            If CI <> 6 And CI <> 8 And CI <> 9 Then .txtSSLongEdgeMM.Text = Format(lSLongEdge / 1000, "#0.000") ' mm

        End With

        bFormLoading = False
    End Sub

    ''' <summary>
    ''' Returns True when the key must be blocked. It allows digits, backspace and one decimal
    ''' point.
    ''' </summary>
    Private Function restrictint(ByVal sender As System.Windows.Forms.TextBox, _
                                ByVal kc As Char)
        '    0-9 ,backspace
        '    1 more .
        restrictint = False
        ' A second point is allowed only when the selection holds the existing one, because typing
        ' replaces the selection. With "1.5" and nothing selected, "." is blocked; with ".5"
        ' selected it is allowed.
        If sender.Text.Contains(".") And kc = "." Then
            If sender.SelectedText.Contains(".") Then
                restrictint = False
            Else
                restrictint = True
            End If
        ElseIf (kc >= "0" And kc <= "9") Or kc = "." Or kc = Chr(8) Then
            restrictint = False
        Else
            restrictint = True
        End If
    End Function


    Private Sub txtShortEdgeIn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtShortEdgeIn.KeyPress
        ' Handled = True discards the key, so only characters restrictint accepts reach the box.
        e.Handled = restrictint(sender, e.KeyChar)
    End Sub

    Private Sub txtShortEdgeIn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShortEdgeIn.TextChanged
        ' Ignores text written by Load or ShowValues; without this, each programmatic write would
        ' recurse back into these handlers.
        If bFormLoading Then Exit Sub
        ' Val reads the leading number and gives 0 for empty text. For example, 8.5 in gives
        ' 215900, and at scale 100 the scaled short edge is also 215900.
        lShortEdge = Val(txtShortEdgeIn.Text) * 25400
        lSShortEdge = lShortEdge * lScale / 100
        ShowValues(1)
    End Sub

    Private Sub txtLongEdgeIn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLongEdgeIn.KeyPress
        e.Handled = restrictint(sender, e.KeyChar)
    End Sub

    Private Sub txtLongEdgeIn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLongEdgeIn.TextChanged
        If bFormLoading Then Exit Sub
        lLongEdge = Val(txtLongEdgeIn.Text) * 25400
        lSLongEdge = lLongEdge * lScale / 100
        ShowValues(2)
    End Sub

    Private Sub txtShortEdgeMM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtShortEdgeMM.KeyPress
        e.Handled = restrictint(sender, e.KeyChar)
    End Sub

    Private Sub txtShortEdgeMM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtShortEdgeMM.TextChanged
        If bFormLoading Then Exit Sub
        ' 210 mm becomes 210000, the same internal unit used for inches.
        lShortEdge = Val(txtShortEdgeMM.Text) * 1000
        lSShortEdge = lShortEdge * lScale / 100
        ShowValues(3)
    End Sub

    Private Sub txtLongEdgeMM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLongEdgeMM.KeyPress
        e.Handled = restrictint(sender, e.KeyChar)
    End Sub

    Private Sub txtLongEdgeMM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLongEdgeMM.TextChanged
        If bFormLoading Then Exit Sub
        lLongEdge = Val(txtLongEdgeMM.Text) * 1000
        lSLongEdge = lLongEdge * lScale / 100
        ShowValues(4)
    End Sub

    Private Sub txtScalePercent_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtScalePercent.KeyPress
        e.Handled = restrictint(sender, e.KeyChar)
    End Sub

    Private Sub txtScalePercent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtScalePercent.TextChanged
        If bFormLoading Then Exit Sub
        ' Val returns a Double, and storing it in the Integer field rounds it to a whole percent,
        ' so "50.6" becomes 51. Both scaled edges are then recomputed from the base edges.
        lScale = Val(txtScalePercent.Text)
        lSShortEdge = lShortEdge * lScale / 100
        lSLongEdge = lLongEdge * lScale / 100
        ShowValues(5)
    End Sub

    Private Sub txtSSShortEdgeIn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSSShortEdgeIn.KeyPress
        e.Handled = restrictint(sender, e.KeyChar)
    End Sub

    Private Sub txtSSShortEdgeIn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSSShortEdgeIn.TextChanged
        If bFormLoading Then Exit Sub
        Dim t1 As Integer
        Dim t2 As Integer
        ' The new scale is the smaller of the two scaled-to-base ratios, each rounded to a whole
        ' percent. For example, 4.25/8.50 gives 50 and 5.60/11.00 gives 51, so the scale is 50.
        ' A base edge of 0 gives no ratio, so the scale then stays as it was.
        If Val(txtShortEdgeIn.Text) <> 0 And Val(txtLongEdgeIn.Text) <> 0 Then
            t1 = CInt(Val(txtSSShortEdgeIn.Text) / Val(txtShortEdgeIn.Text) * 100) ' partial scale
            t2 = CInt(Val(txtSSLongEdgeIn.Text) / Val(txtLongEdgeIn.Text) * 100) ' partial scale
            lScale = Math.Min(t1, t2) ' full scale
        End If
        ' The typed scaled edge is stored as it is, not derived from the new scale, so it can
        ' differ from base times lScale over 100.
        lSShortEdge = Val(txtSSShortEdgeIn.Text) * 25400
        ShowValues(6)
    End Sub

    Private Sub txtSSLongEdgeIn_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSSLongEdgeIn.KeyPress
        e.Handled = restrictint(sender, e.KeyChar)
    End Sub

    Private Sub txtSSLongEdgeIn_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSSLongEdgeIn.TextChanged
        If bFormLoading Then Exit Sub
        Dim t1 As Integer
        Dim t2 As Integer
        ' Same derivation as for the scaled short edge in inches: the ratios use the displayed
        ' inch boxes, and the scale is left unchanged when either base edge reads 0.
        If Val(txtShortEdgeIn.Text) <> 0 And Val(txtLongEdgeIn.Text) <> 0 Then
            t1 = CInt(Val(txtSSShortEdgeIn.Text) / Val(txtShortEdgeIn.Text) * 100) ' partial scale
            t2 = CInt(Val(txtSSLongEdgeIn.Text) / Val(txtLongEdgeIn.Text) * 100) ' partial scale
            lScale = Math.Min(t1, t2) ' full scale
        End If
        ' Only the long scaled edge changes here; lSShortEdge keeps its earlier value even if the
        ' scale moved.
        lSLongEdge = Val(txtSSLongEdgeIn.Text) * 25400
        ShowValues(7)

    End Sub

    Private Sub txtSSShortEdgeMM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSSShortEdgeMM.KeyPress
        e.Handled = restrictint(sender, e.KeyChar)
    End Sub

    Private Sub txtSSShortEdgeMM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSSShortEdgeMM.TextChanged
        If bFormLoading Then Exit Sub
        Dim t1 As Integer
        Dim t2 As Integer
        ' The millimetre handlers take the ratios from the millimetre boxes. These carry three
        ' decimals, so the rounded percent can differ slightly from the inch result.
        If Val(txtShortEdgeMM.Text) <> 0 And Val(txtLongEdgeMM.Text) <> 0 Then
            t1 = CInt(Val(txtSSShortEdgeMM.Text) / Val(txtShortEdgeMM.Text) * 100) ' partial scale
            t2 = CInt(Val(txtSSLongEdgeMM.Text) / Val(txtLongEdgeMM.Text) * 100) ' partial scale
            lScale = Math.Min(t1, t2) ' full scale
        End If
        ' The typed millimetre value is converted to the internal unit; ShowValues(8) then
        ' refreshes only its inch copy.
        lSShortEdge = Val(txtSSShortEdgeMM.Text) * 1000
        ShowValues(8)

    End Sub

    Private Sub txtSSLongEdgeMM_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSSLongEdgeMM.KeyPress
        e.Handled = restrictint(sender, e.KeyChar)
    End Sub

    Private Sub txtSSLongEdgeMM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSSLongEdgeMM.TextChanged
        If bFormLoading Then Exit Sub
        Dim t1 As Integer
        Dim t2 As Integer
        ' The scale is kept when either base millimetre box reads 0, so no division by zero
        ' occurs.
        If Val(txtShortEdgeMM.Text) <> 0 And Val(txtLongEdgeMM.Text) <> 0 Then
            t1 = CInt(Val(txtSSShortEdgeMM.Text) / Val(txtShortEdgeMM.Text) * 100) ' partial scale
            t2 = CInt(Val(txtSSLongEdgeMM.Text) / Val(txtLongEdgeMM.Text) * 100) ' partial scale
            lScale = Math.Min(t1, t2) ' full scale
        End If
        ' Stores the typed long edge; ShowValues(9) then rewrites only txtSSLongEdgeIn and the
        ' scale box among the scaled values.
        lSLongEdge = Val(txtSSLongEdgeMM.Text) * 1000
        ShowValues(9)

    End Sub
End Class

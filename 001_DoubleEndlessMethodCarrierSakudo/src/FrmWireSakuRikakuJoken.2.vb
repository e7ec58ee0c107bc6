' Drives a wire-condition entry form. Load fetches the wire table, sets up the grids and combo
' boxes, then calls LoadSetting. The span combo sets the row count of DataGridView1 and rebuilds
' the choices of cmbRikakuKeikan, whose selection sets the row count of DataGridView2. Enter moves
' focus between controls, except inside grids. A user close asks to confirm exit, and FormClosed
' calls SaveSetting with the auto-save menu item's check state.
Imports DMWire
Imports System.Windows.Forms

Partial Public Class FrmWireSakuRikakuJoken
    Inherits System.Windows.Forms.Form

    Private Sub FrmWireSakuRikakuJoken_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        'All Save Check Change
        If tsmAutoSaveSetting.Checked = True Then
            ' SaveSetting runs on every close; only its Boolean argument follows the auto-save
            ' menu item's check state.
            SaveSetting(True)
        Else
            SaveSetting(False)
        End If


    End Sub
    Private Sub FrmWireSakuRikakuJoken_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only a user close shows the prompt. Application.Exit closes forms with
        ' CloseReason.ApplicationExitCall, so the Yes branch does not prompt again. Any result
        ' other than Yes or No lets the form close.
        If e.CloseReason = CloseReason.UserClosing Then
            Select Case PLCMessage.S008DblEndless.MSG_ProgramExit()
                Case DialogResult.Yes
                    Application.Exit()
                Case DialogResult.No
                    e.Cancel = True
            End Select
        End If
    End Sub
    'GotFocus Move-Next ControlBox
    Private Sub FrmWireSakuRikakuJoken_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Grids and combo editing controls keep Enter for their own handling; elsewhere Enter acts
        ' like Tab.
        If e.KeyCode = Keys.Enter Then
            Dim flg As Boolean = False
            If TypeOf Me.ActiveControl Is DataGridView_Cust OrElse _
               TypeOf Me.ActiveControl Is DataGridViewComboBoxEditingControl Then
                flg = True
            End If
            If flg = False Then
                ' Holding Shift reverses the direction. The trailing arguments restrict the move
                ' to tab stops, include nested controls and wrap at the ends.
                Dim blnForward As Boolean = Not e.Modifiers = Keys.Shift
                Me.SelectNextControl(Me.ActiveControl, blnForward, True, True, True)
            End If
        End If

        If e.KeyCode = Keys.Shift + Keys.Enter Then
            Dim flg As Boolean = False
            If TypeOf Me.ActiveControl Is DataGridView_Cust OrElse _
               TypeOf Me.ActiveControl Is DataGridViewComboBoxEditingControl Then
                flg = True
            End If
            If flg = False Then
                Dim blnForward As Boolean = Not e.Modifiers = Keys.Shift
                Me.TopLevelControl.SelectNextControl(Me, False, True, True, True)
            End If
        End If
    End Sub

    Private Sub FrmWireSakuRikakuJoken_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' flag is True while the loading steps run and is reset afterwards, even when dt is
        ' Nothing.
        flag = True
        dt = ClsDB.GetDtWire
        ' Without the wire table the whole application quits, not just this form.
        If dt Is Nothing Then
            Application.Exit()
        Else
            ' KeyPreview lets the form's KeyDown see Enter before the focused control does.
            Me.KeyPreview = True

            DataGridSetting1(DataGridView1)

            cmbWireSet()
            cmbKyaSet()
            setKeikancombo()

            LoadSetting()
        End If

        flag = False
    End Sub

    Private Sub cmbKeikan_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbKeikan.SelectedIndexChanged
        ' Items start at 1, so index i gives i + 1 rows; picking 5 (index 4) gives 5 rows, and
        ' clearing the selection (index -1) gives 0.
        DataGridView1.RowCount = cmbKeikan.SelectedIndex + 1
        Call setRikakuKeikan()
        ' The span list is rebuilt, so the second grid and its combo are emptied to match.
        DataGridView2.RowCount = 0
        cmbRikakuKeikan.SelectedIndex = -1
        cmbRikakuKeikan.Text = ""
    End Sub

    Private Sub setKeikancombo()
        cmbKeikan.ContextMenu = New System.Windows.Forms.ContextMenu
        cmbRikakuKeikan.ContextMenu = New System.Windows.Forms.ContextMenu
        Dim i As Integer = 0

        ' The span combo always offers 1 to 17.
        For i = 1 To 17
            cmbKeikan.Items.Add(i)
        Next
    End Sub

    Private Sub cmbRikakuKeikan_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbRikakuKeikan.SelectedIndexChanged
        ' The combo's text is one of the numbers added by setRikakuKeikan and becomes the row
        ' count directly.
        DataGridView2.RowCount = CInt(cmbRikakuKeikan.Text)
        ' In every row only column 0 stays editable, and every later cell is read-only until
        ' DataGridView2_CellValidating opens columns 1 to 3 of a row with a span number.
        For Each row As DataGridViewRow In DataGridView2.Rows
            For i As Integer = 1 To DataGridView2.Columns.Count - 1
                row.Cells(i).ReadOnly = True
            Next
        Next
    End Sub

    Private Sub setRikakuKeikan()
        Dim i As Integer
        cmbRikakuKeikan.Items.Clear()
        If Not cmbKeikan.SelectedIndex = -1 Then

            ' The choices are capped at 6. A span of 10 offers 1 to 6, and a span of 4 offers 1 to
            ' 4.
            If cmbKeikan.SelectedIndex + 1 >= 6 Then
                For i = 1 To 6
                    cmbRikakuKeikan.Items.Add(i)
                Next
            Else
                For i = 1 To cmbKeikan.SelectedIndex + 1
                    cmbRikakuKeikan.Items.Add(i)
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Gives the main grids the same fixed layout, with no deleting, reordering or resizing and the
    ''' IME off. Each of the four one-row grids gets a single row with the current cell in column 4.
    ''' </summary>
    Sub DataGridSetting1(ByRef dgv As DataGridView_Cust)

        Dim i As Integer
        With Me.DataGridView1
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            .ImeMode = Windows.Forms.ImeMode.Off
        End With
        With Me.DataGridView2
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            .ImeMode = Windows.Forms.ImeMode.Off
        End With

        With Me.DataGridView_Syu
            .RowCount = 1
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            .ImeMode = Windows.Forms.ImeMode.Off
            .CurrentCell = DataGridView_Syu.Rows(0).Cells(4)
        End With

        With Me.DataGridView_Yoko
            .RowCount = 1
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            .ImeMode = Windows.Forms.ImeMode.Off
            .CurrentCell = DataGridView_Yoko.Rows(0).Cells(4)
        End With

        With Me.DataGridView_Maki
            .RowCount = 1
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            .ImeMode = Windows.Forms.ImeMode.Off
            .CurrentCell = DataGridView_Maki.Rows(0).Cells(4)
        End With

        With Me.DataGridView_Ni
            .RowCount = 1
            .AllowUserToDeleteRows = False
            .AllowUserToOrderColumns = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeColumns = False
            .AllowUserToResizeRows = False
            .ImeMode = Windows.Forms.ImeMode.Off
            .CurrentCell = DataGridView_Ni.Rows(0).Cells(4)
        End With

    End Sub


    '@History	 2013.08.20	Mod
    Private Sub DataGridView1_EditingControlShowing(sender As Object, e As DataGridViewEditingControlShowingEventArgs)

        ' Only text cells get the KeyPress filter, and only in Column1 to Column3.
        If TypeOf e.Control Is DataGridViewTextBoxEditingControl Then

            Dim dgv As DataGridView = CType(sender, DataGridView)
            Dim tb As DataGridViewTextBoxEditingControl = CType(e.Control, DataGridViewTextBoxEditingControl)

            ' The editing control is reused across cells. Removing the handler first stops it from
            ' stacking up, and leaves cells in other columns unfiltered.
            RemoveHandler tb.KeyPress, AddressOf dataGridViewTextBox_KeyPress
            If (dgv.CurrentCell.OwningColumn.Name = "Column1") Or (dgv.CurrentCell.OwningColumn.Name = "Column2") Or (dgv.CurrentCell.OwningColumn.Name = "Column3") Then
                AddHandler tb.KeyPress, AddressOf dataGridViewTextBox_KeyPress
            End If

        End If


    End Sub

End Class

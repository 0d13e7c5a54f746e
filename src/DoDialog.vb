' Edits a seven-bit output mask through checkboxes Do1(1) to Do1(7), where box n stands for bit
' value 2^(n-1). On load, the boxes are ticked from cp1.Op. OK builds the mask, passes it to
' MSTEP3_DO with CARD1, stores it in cp1.Op and closes. Cancel closes and changes nothing.
Option Strict Off
Option Explicit On
Friend Class DoDialog
	Inherits System.Windows.Forms.Form
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		
		Dim out_data As Integer
		
		' Each checked box adds its weight, so ticking boxes 1 and 3 gives 1 + 4 = 5. Any state
		' other than Checked adds nothing.
		out_data = 0
		If Do1(1).CheckState = System.Windows.Forms.CheckState.Checked Then
			out_data = out_data + 1
		End If
		
		If Do1(2).CheckState = System.Windows.Forms.CheckState.Checked Then
			out_data = out_data + 2
		End If
		
		If Do1(3).CheckState = System.Windows.Forms.CheckState.Checked Then
			out_data = out_data + 4
		End If
		
		If Do1(4).CheckState = System.Windows.Forms.CheckState.Checked Then
			out_data = out_data + 8
		End If
		
		If Do1(5).CheckState = System.Windows.Forms.CheckState.Checked Then
			out_data = out_data + 16
		End If
		
		If Do1(6).CheckState = System.Windows.Forms.CheckState.Checked Then
			out_data = out_data + 32
		End If
		
		If Do1(7).CheckState = System.Windows.Forms.CheckState.Checked Then
			out_data = out_data + 64
		End If
		
		' Storing the mask in cp1.Op lets DoDialog_Load restore these ticks next time.
		MSTEP3_DO(CARD1, out_data)
		cp1.Op = out_data
		
		Me.Close()
		
	End Sub
	
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click
		' Skips MSTEP3_DO, so cp1.Op keeps its previous value.
		Me.Close()
	End Sub

	''' <summary>
	''' Ticks the lines that are on as the dialog opens. Keep these masks matched to the weights in
	''' Command1_Click.
	''' </summary>
	Private Sub DoDialog_Load(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

		Do1(1).CheckState = Bool2No(checkH(cp1.Op, 1))
		Do1(2).CheckState = Bool2No(checkH(cp1.Op, 2))
		Do1(3).CheckState = Bool2No(checkH(cp1.Op, 4))
		Do1(4).CheckState = Bool2No(checkH(cp1.Op, 8))
		Do1(5).CheckState = Bool2No(checkH(cp1.Op, 16))
		Do1(6).CheckState = Bool2No(checkH(cp1.Op, 32))
		Do1(7).CheckState = Bool2No(checkH(cp1.Op, 64))

	End Sub
End Class

' Two row builders each append at most one bookmaker row to wcTabGrid, and only when
' FceAsp1kurBookma accepts the price keys given. Both write the bookmaker index, its
' FceSazKanNazZkr4 text, the "BOOK" marker and the caller's label into columns 1 to 4. Each
' nonzero key then adds its price, read from position 0 of arKurBookma and converted by
' FceKurzHrSgToHr33, to the next columns. arKurBookma must already hold the current bookmaker's
' prices before either is called.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmMDIoddsZobZal
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Optional keys default to 0, and a zero key leaves its column unset; a call with two keys
	''' fills only columns 5 and 6.
	''' </summary>
	Private Sub SubHandKurBookma1(ByVal shIND_SazKan As Short, ByVal stHAND As String, ByVal enTK1 As modKurzyRutiny.ENtk, ByVal enTK2 As modKurzyRutiny.ENtk, Optional ByVal enTK3 As modKurzyRutiny.ENtk = 0, Optional ByVal enTK4 As modKurzyRutiny.ENtk = 0, Optional ByVal enTK5 As modKurzyRutiny.ENtk = 0, Optional ByVal enTK6 As modKurzyRutiny.ENtk = 0, Optional ByVal enTK7 As modKurzyRutiny.ENtk = 0, Optional ByVal enTK8 As modKurzyRutiny.ENtk = 0)
		Dim lgRAD As Long
		With wcTabGrid
			' All eight keys are passed, zeros included, and a False result leaves the grid
			' unchanged.
			If FceAsp1kurBookma(enTK1, enTK2, enTK3, enTK4, enTK5, enTK6, enTK7, enTK8) Then
				.AddSR()
				' The new row is taken to be the last one, so a CountSR of 3 after AddSR gives
				' lgRAD 2.
				lgRAD = .CountSR - 1
				'_________________________________
				.Value(1, lgRAD) = shIND_SazKan 
				.Value(2, lgRAD) = FceSazKanNazZkr4(shIND_SazKan) 
				.Value(3, lgRAD) = "BOOK" 
				.Value(4, lgRAD) = stHAND
				'_________________________________
				If enTK1 <> 0 Then .Value(5, lgRAD) = FceKurzHrSgToHr33(arKurBookma(enTK1, 0))
				If enTK2 <> 0 Then .Value(6, lgRAD) = FceKurzHrSgToHr33(arKurBookma(enTK2, 0))
				If enTK3 <> 0 Then .Value(7, lgRAD) = FceKurzHrSgToHr33(arKurBookma(enTK3, 0))
				If enTK4 <> 0 Then .Value(8, lgRAD) = FceKurzHrSgToHr33(arKurBookma(enTK4, 0))
				If enTK5 <> 0 Then .Value(9, lgRAD) = FceKurzHrSgToHr33(arKurBookma(enTK5, 0))
				If enTK6 <> 0 Then .Value(10, lgRAD) = FceKurzHrSgToHr33(arKurBookma(enTK6, 0))
				If enTK7 <> 0 Then .Value(11, lgRAD) = FceKurzHrSgToHr33(arKurBookma(enTK7, 0))
				If enTK8 <> 0 Then .Value(12, lgRAD) = FceKurzHrSgToHr33(arKurBookma(enTK8, 0))
				'_________________________________
				.Value(20, lgRAD) = ""
				' The row's index at the time it was added is kept in column 21.
				.Value(21, lgRAD) = lgRAD 
				.Value(0, lgRAD) = ""
			End If
		End With
	End Sub
	
	Private Sub SubGoa_KurBookma3(ByVal shIND_SazKan As Short, ByVal stGOA_ As String, ByVal enTK1 As modKurzyRutiny.ENtk, ByVal enTK2 As modKurzyRutiny.ENtk, ByVal stBack_YN As String, Optional ByVal enTK3 As modKurzyRutiny.ENtk = 0, Optional ByVal enTK4 As modKurzyRutiny.ENtk = 0, Optional ByVal enTK5 As modKurzyRutiny.ENtk = 0)
		Dim bTisk As Boolean
		Dim lgRAD As Long
		With wcTabGrid
			' For these three goal keys only enTK4 decides whether the row is added; otherwise
			' enTK1 to enTK5 are checked together.
			If enTK4 = modKurzyRutiny.ENtk.enGoals1_2 Or enTK4 = modKurzyRutiny.ENtk.enGoals2_3 Or enTK4 = modKurzyRutiny.ENtk.enGoals3_4 Then
				' The other seven keys are passed as 0, so the check depends on enTK4's price
				' alone.
				bTisk = FceAsp1kurBookma(enTK4, 0, 0, 0, 0, 0, 0, 0)
			Else
				bTisk = FceAsp1kurBookma(enTK1, enTK2, enTK3, enTK4, enTK5, 0, 0, 0)
			End If
			If bTisk Then
				.AddSR()
				lgRAD = .CountSR - 1
				'_________________________________
				.Value(1, lgRAD) = shIND_SazKan 
				.Value(2, lgRAD) = FceSazKanNazZkr4(shIND_SazKan) 
				.Value(3, lgRAD) = "BOOK" 
				.Value(4, lgRAD) = stGOA_
				'_________________________________
				If enTK1 <> 0 Then .Value(5, lgRAD) = FceKurzHrSgToHr33(arKurBookma(enTK1, 0))
				' Column 6 always gets the stBack_YN text, which moves enTK2 to enTK5 into columns
				' 7 to 10.
				.Value(6, lgRAD) = stBack_YN
				' With all five keys given, the prices land in columns 5 and 7 to 10, and columns
				' 11 and 12 stay unset.
				If enTK2 <> 0 Then .Value(7, lgRAD) = FceKurzHrSgToHr33(arKurBookma(enTK2, 0))
				If enTK3 <> 0 Then .Value(8, lgRAD) = FceKurzHrSgToHr33(arKurBookma(enTK3, 0))
				If enTK4 <> 0 Then .Value(9, lgRAD) = FceKurzHrSgToHr33(arKurBookma(enTK4, 0))
				If enTK5 <> 0 Then .Value(10, lgRAD) = FceKurzHrSgToHr33(arKurBookma(enTK5, 0))
				'_________________________________
				.Value(21, lgRAD) = lgRAD 
				.Value(0, lgRAD) = ""
			End If
		End With
	End Sub
End Class

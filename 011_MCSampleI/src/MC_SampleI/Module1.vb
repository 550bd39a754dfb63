Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Namespace MC_SampleI
''' <summary>
''' Board 0 is the only board these routines address; both functions pass gBoardNo to every driver
''' call.
''' </summary>
Module Module1
	'connected board number of MC8043P
	Public Const gBoardNo As Integer = 0
	
	'************************************************
	' Opening Board
	'----------------------------------------
	' Parameter
	'         NONE
	' Return Value
	'	Sucsess → 1
	'   Error   → 0
	'************************************************
	Function MC8043P_Open() As Integer
		Dim ret As Integer
		
		' OpenMC8043P returns 0 on failure. The setup below runs only on a nonzero result, so
		' nothing is written to a board that did not open.
		ret = OpenMC8043P(gBoardNo)
		'------------------------------------------
		' error check
		'------------------------------------------
		If ret = 0 Then
			MsgBox("ボードをオープンできません！")
		Else
			
			'------------------------------------------
			' MCX314's initial port setting
			'------------------------------------------
			Call Nmc_Reset(gBoardNo) ' all register clear
			' These writes follow Nmc_Reset because the reset clears every register. Axis 15 is
			' AXIS_ALL (1 + 2 + 4 + 8), so each call sets X, Y, Z and U together.
			Call Nmc_WriteReg1(gBoardNo, 15, &H0) ' CW Limit +  = MSK
			Call Nmc_WriteReg2(gBoardNo, 15, &H0) ' CW Limit +  = MSK
			'------------------------------------------
			' Set Limit logic
			'------------------------------------------
			Call Nmc_WriteReg3(gBoardNo, 15, &H0)
			Call Nmc_WriteReg4(gBoardNo, &H0) ' ORG CW CCW Ups, Stop, Interrupt = MSK
			Call Nmc_WriteReg5(gBoardNo, &H0) ' Sens Ups, Stop, Interrupt = MSK
			
			'------------------------------------------
			' Constant speed setting (Set 1000)
			'------------------------------------------
			' Set Accelration offset
			Call Nmc_AccOfst(gBoardNo, 15, &H0)
			Call Nmc_Range(gBoardNo, 15, 800000)
			'jerk rate
			Call Nmc_Jerk(gBoardNo, 15, 1010)
			
			'Acc / Dec
			Call Nmc_Acc(gBoardNo, 15, 100)
			Call Nmc_Dec(gBoardNo, 15, 100)
			
			'------------------------------------------
			' Starting Rate
			'------------------------------------------
			Call Nmc_StartSpd(gBoardNo, 15, 100)
			
			'------------------------------------------
			' Continue Rate
			'------------------------------------------
			Call Nmc_Speed(gBoardNo, 15, 1000)
			
			'------------------------------------------
			' Initialize Pulse counter (Set 0)
			'------------------------------------------
			Call Nmc_Pulse_VB(gBoardNo, 15, 1000)
			Call Nmc_CompP(gBoardNo, 15, &H0)
			Call Nmc_CompM(gBoardNo, 15, &H0)
			Call Nmc_Lp(gBoardNo, 15, &H0)
			Call Nmc_Ep(gBoardNo, 15, &H0)
			
		End If
		' The result is returned even after the error message, so callers must still test for 0.
		MC8043P_Open = ret
	End Function
	
	
	'************************************************
	' Closing Board
	'----------------------------------------
	' Parameter
	'         NONE
	' Return Value
	'	Sucsess → 1
	'   Error   → 0
	'************************************************
	Function MC8043P_Close() As Integer
		Dim ret As Integer
		
		ret = CloseMC8043P(gBoardNo)
		' The message appears only on a 0 result; the result is returned either way.
		If ret = 0 Then MsgBox("クローズエラー")
		
		MC8043P_Close = ret
	End Function
End Module
End Namespace

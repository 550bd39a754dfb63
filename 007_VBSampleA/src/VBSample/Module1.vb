' Busy-wait helpers that poll board status through the DLL with no delay or timeout. Each blocks
' the calling thread until the polled bits reach its exit condition.
Namespace VBSample
Module Module1

	'ステータスの確認
	Sub wait1(ByVal no As Integer, ByVal axis As Integer)
		Do 
		Loop While (Nmc_ReadReg0(no) And axis) <> 0
	End Sub
	
	'ドライブステータスの確認
	Sub wait2(ByVal no As Integer, ByVal axis As Integer)
		Do 
		Loop While Nmc_GetDriveStatus(no, axis) <> 0
	End Sub
	
	'ステータスの確認
	'その１　C_NEXT_ST
	Sub next_wait1(ByVal no As Integer)
		Do 
		Loop While (Nmc_ReadReg0(no) And &H200) = 0
	End Sub
	
	'その２　GetCNextStatus
	Sub next_wait2(ByVal no As Integer)
		Do 
		Loop While Nmc_GetCNextStatus(no) = 0
	End Sub
	
	'ステータスの確認
	'その１　BPSC
	Sub bp_wait1(ByVal no As Integer)
		' Loops only while RR0 bits 13 and 14 are both set.
		Do 
		Loop While (Nmc_ReadReg0(no) And &H6000) = &H6000
	End Sub
	
	'その２　GetBpSc
	Sub bp_wait2(ByVal no As Integer)
		Do 
		Loop While Nmc_GetBpSc(no) = 3
	End Sub
	
End Module
End Namespace

''' <summary>
''' Holds one comFnc instance shared by code across the program.
''' </summary>
Module UpgradeSupport
	Friend comFnc_definst As New comFnc
End Module

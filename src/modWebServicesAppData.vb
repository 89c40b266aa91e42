Option Strict Off
Option Explicit On

''' <summary>
''' Groups constants read by other code in this assembly; Friend keeps them out of reach of other
''' assemblies.
''' </summary>
Module modWebServicesAppData

	''' <summary>
	''' Being a Const, the value is copied into each caller at compile time, so code built against
	''' it keeps that text.
	''' </summary>
	Friend Const ProductID As String = "FS5" 'DO NOT CHANGE!

	' This number should be changed occasionally so that the decryption algorithm will change periodically to shake up any hackers trying
	'    to decipher the license key generation algorithm. As of v3.2.0, we'll change the algorithm for every major release. (Major.x.x)
	Friend Const LicenseAlgorithmNumber As Integer = 1492 ' This number must be between 1 and 9999.

End Module

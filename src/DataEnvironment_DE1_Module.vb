''' <summary>
''' Exposes one module-level DataEnvironment_DE1 instance, DE1, shared by the whole program.
''' </summary>
Module DataEnvironment_DE1_Module
	Public DE1 As New DataEnvironment_DE1
End Module

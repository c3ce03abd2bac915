''' <summary>Every test that drives a form runs alone, one after another.</summary>
<CollectionDefinition("UI", DisableParallelization:=True)>
Public Class UICollection
End Class

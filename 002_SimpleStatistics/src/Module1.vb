''' <summary>
''' Entry point: Main runs PlugIn on the shared SPSSPlugInClass1 instance.
''' </summary>
Module Module1

  Public p As SPSSPlugInClass1 = New SPSSPlugInClass1()


  Sub Main()
    p.PlugIn()
  End Sub

End Module

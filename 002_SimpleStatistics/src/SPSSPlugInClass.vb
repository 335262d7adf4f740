' Both classes build a Processor from an SPSS directory found in the local machine registry,
' falling back to the parameterless constructor when the key is absent. PASW_Statistics_ stops its
' processor at once; SPSSPlugInClass1 keeps it in a field.
Imports Microsoft.Win32
Imports SPSS.BackendAPI.Controller

Public Class PASW_Statistics_
  Public Sub PlugIn()
    Dim spssReg As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\SPSS\SPSS-NET 18.0\SPSS")
    Dim Processor As Processor
    If Not (spssReg Is Nothing) Then
      ' The key's unnamed default value is read as the directory passed to Processor.
      Dim spssDir As String = spssReg.GetValue("").ToString()
      spssReg.Close()
      Processor = New Processor(spssDir)
    Else
      Processor = New Processor()
    End If
    Processor.StopSPSS()
  End Sub
End Class

Public Class SPSSPlugInClass1
  ''' <summary>
  ''' Nothing until PlugIn has run.
  ''' </summary>
  Public SPSSP As Processor
  Public Sub PlugIn()
    Dim spssReg As RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\SPSS\SPSS-NET 16.0\SPSS")
    If Not (spssReg Is Nothing) Then
      Dim spssDir As String = spssReg.GetValue("").ToString()
      spssReg.Close()
      Me.SPSSP = New Processor(spssDir)
    Else
      Me.SPSSP = New Processor()
    End If

  End Sub
End Class

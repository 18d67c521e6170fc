'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Delegate Sub AuthenticationCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Delegate Sub CloseConnectionCompletedEventHandler(ByVal sender As Object, ByVal e As CloseConnectionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Delegate Sub DeviceStateCompletedEventHandler(ByVal sender As Object, ByVal e As DeviceStateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Delegate Sub DisplayPatientDataCompletedEventHandler(ByVal sender As Object, ByVal e As DisplayPatientDataCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Delegate Sub DisplayTextCompletedEventHandler(ByVal sender As Object, ByVal e As DisplayTextCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Delegate Sub GetAmpSampleCompletedEventHandler(ByVal sender As Object, ByVal e As GetAmpSampleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Delegate Sub InitializationCompletedEventHandler(ByVal sender As Object, ByVal e As InitializationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Delegate Sub OutputSoundCompletedEventHandler(ByVal sender As Object, ByVal e As OutputSoundCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Delegate Sub SetAmpCompletedEventHandler(ByVal sender As Object, ByVal e As SetAmpCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Delegate Sub SetAmpHECompletedEventHandler(ByVal sender As Object, ByVal e As SetAmpHECompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Delegate Sub SetDeviceNameCompletedEventHandler(ByVal sender As Object, ByVal e As SetDeviceNameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Delegate Sub SetDeviceVolumeCompletedEventHandler(ByVal sender As Object, ByVal e As SetDeviceVolumeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Delegate Sub SetConnectionTimeoutCompletedEventHandler(ByVal sender As Object, ByVal e As SetConnectionTimeoutCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Delegate Sub SetApplicatorFieldStrengthCompletedEventHandler(ByVal sender As Object, ByVal e As SetApplicatorFieldStrengthCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Delegate Sub SetDrinkApplicatorCompletedEventHandler(ByVal sender As Object, ByVal e As SetDrinkApplicatorCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Delegate Sub SetMainApplicatorsCompletedEventHandler(ByVal sender As Object, ByVal e As SetMainApplicatorsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Delegate Sub SetVendorDeviceParameterCompletedEventHandler(ByVal sender As Object, ByVal e As SetVendorDeviceParameterCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Delegate Sub StartSampleCompletedEventHandler(ByVal sender As Object, ByVal e As StartSampleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Delegate Sub StopSampleCompletedEventHandler(ByVal sender As Object, ByVal e As StopSampleCompletedEventArgs)

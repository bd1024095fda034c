''' <summary>
''' What the program has loaded, shared by every form. The collections and the customer exist from
''' the start, since Utility.LoadConifgData clears the collections before loading and the welcome
''' screen reads the customer; until a Customer.xml is loaded the customer is unregistered (ID -1).
''' TELBENEXAppConfig stays Nothing until LoadConifgData reads or creates it.
''' </summary>
Public Module ModuleData
    Public AXOutputs As New OutputVariables
    Public MyLoadedCitiesCollection As New CitiesCollection
    Public MyLoadedModelsCollection As New ModelsCollection
    Public MyLoadedOEMModelsCollection As New OEMModelsCollection
    Public MyLoadedCustomer As New TELBENEXCustomers.TELBENEXCustomer
    Public TELBENEXAppConfig As TELBENEXData.TELBENEXAppConfig
End Module

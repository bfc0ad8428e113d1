Imports TELTANORSystem.TELTANORNetBase

Partial Public Module modGlobal

    ''' <summary>The asset-type master file, loaded at start; frmTypeSel lists it.</summary>
    Public _FASSETAssetTypeDictionary As Dictionary(Of String, IMasterfileRetriever)

End Module

' Keeps two-way maps between thkey and ohash, a shadow rowset stack with its size limit, and a
' cancel flag shared by all instances.
Imports System.Collections
Imports System.Collections.Generic
Imports WJGS
Public Class RowTreeRefreshing

    Private Shared thkey_2_ohash As Hashtable
    Private Shared ohash_2_thkey As Hashtable
    Private Shared ShadowRowset As Stack
    Private Shared ShadowRowsetMaxSize As Int32
    Private ods As GSDataset
    Public Shared bCancel As Boolean

End Class

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub SettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As SettingsRowChangeEvent)
    
    Public Delegate Sub SitesRowChangeEventHandler(ByVal sender As Object, ByVal e As SitesRowChangeEvent)
    
    Public Delegate Sub SourceTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As SourceTypeRowChangeEvent)
    
    Public Delegate Sub TitlesRowChangeEventHandler(ByVal sender As Object, ByVal e As TitlesRowChangeEvent)
    
    Public Delegate Sub UsersRowChangeEventHandler(ByVal sender As Object, ByVal e As UsersRowChangeEvent)
    
    Public Delegate Sub VacanciesRowChangeEventHandler(ByVal sender As Object, ByVal e As VacanciesRowChangeEvent)
    
    Public Delegate Sub VacancyStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As VacancyStatusRowChangeEvent)
    
    Public Delegate Sub VacancyTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As VacancyTypeRowChangeEvent)
    
End Class

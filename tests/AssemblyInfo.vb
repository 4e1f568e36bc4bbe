'// The tests share the program's one database connection (Clas_MySQL.Adodb_Connection): run them one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

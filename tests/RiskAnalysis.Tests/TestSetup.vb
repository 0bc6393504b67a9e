' The tests share one database (the SQL Server stand-in serves every connection on one SQLite
' database), so they run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

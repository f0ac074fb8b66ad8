' The tests share one database, port 4040 and the registry: they run one at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

' The tests share the session's single connection and one database: they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

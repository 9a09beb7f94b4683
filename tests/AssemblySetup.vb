' The tests share the test assembly's config file and one database, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

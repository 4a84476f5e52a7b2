' The tests share Database.DataPath and Brand's shared instance, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

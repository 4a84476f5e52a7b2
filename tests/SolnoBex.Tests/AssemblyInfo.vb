' The tests share Database's data path, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

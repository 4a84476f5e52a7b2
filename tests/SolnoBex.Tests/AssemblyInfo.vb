' Tests share Database.DataPath, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Forms share one UI: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Windows Forms under Mono wants one thread, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

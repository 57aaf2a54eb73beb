' Windows Forms under Mono wants one thread: the tests run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

# make test: builds the card stand-in, both programs and their tests, and runs every test.
STANDIN := stubs/adt8960/libadt8960.so
XUNIT := $(HOME)/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
TESTS := tests/Demo.Tests/bin/Debug/net48/Demo.Tests.dll tests/GALTATOR.Tests/bin/Debug/net48/GALTATOR.Tests.dll
RUN := LD_LIBRARY_PATH=$(CURDIR)/stubs/adt8960 xvfb-run -a -s "-screen 0 1280x1024x24" mono

.PHONY: all test
all: $(STANDIN)
	dotnet build tests/Demo.Tests
	dotnet build tests/GALTATOR.Tests

$(STANDIN): stubs/adt8960/adt8960.c
	gcc -shared -fPIC -O2 -Wall -o $@ $< -lm -lpthread

test: all
	for t in $(TESTS); do $(RUN) $(XUNIT) $$t || exit 1; done

# make test: builds the program, the servo stand-in and the tests, then runs the tests.
# make start: builds them and starts the program with the stand-in, under xvfb-run where there
# is no display.
BIN = src/bin/Debug/net48
TESTBIN = tests/bin/Debug/net48
XUNIT = $(HOME)/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe
export MONO_IOMAP = all

build:
	dotnet build tests/JalvoRo.Tests.vbproj
	gcc -shared -fPIC -o $(BIN)/libSiUSBXp.so stubs/SiUSBXp.c
	cp $(BIN)/libSiUSBXp.so $(TESTBIN)/

test: build
	xvfb-run -a mono $(XUNIT) $(TESTBIN)/JalvoRo.Tests.dll -noshadow

start: build
	$(if $(DISPLAY),,xvfb-run -a) mono $(BIN)/JalvoRo.exe

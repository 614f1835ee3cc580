#!/bin/sh
# Stand-in for the three programs that Launch starts (the game's exe, Steam, the EA download manager):
# it appends the arguments it was started with, as one line, to $HOME/launched.log.
echo "$*" >> "$HOME/launched.log"
